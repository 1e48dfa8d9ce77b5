' Namespace
''' <summary>
''' Class relating to Kia Export
''' </summary>
Public Class Kia

    Private Sub WriteDiagnostics(ex As String)

    End Sub

    ''' <summary>
    ''' Show Kia CSI Export form
    ''' </summary>
    Public Sub ExportKiaCsi()
        Try

            ' Show the export form.
            Dim f As New frmKiaCsiExport
            ' ShowDialog blocks until the user closes the form; a modal form is not disposed
            ' on close, so it is disposed here.
            f.ShowDialog()
            ' A failure while disposing is ignored so it never reaches the outer handler.
            Try
                f.Dispose()
            Catch
            Finally
                f = Nothing
            End Try
        Catch ex As Exception
            WriteDiagnostics("Kia_ExportKiaCsi - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Show the Kia Bluesky setup 
    ''' </summary>
    Public Sub BlueskySetup()
        Try
            ' Show the setup form.
            Dim f As New frmBlueskyDealerSetup
            f.ShowDialog()
            Try
                f.Dispose()
            Catch
            Finally
                f = Nothing
            End Try
        Catch ex As Exception
            WriteDiagnostics("Kia_BlueskySetup - Error: " & ex.Message)
        End Try
    End Sub

End Class
