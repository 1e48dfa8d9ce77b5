' Opens the Nissan CSI export and grassroots setup forms modally, and sends any exception message,
' prefixed with the action's name, to WriteDiagnostics.
Imports TalvoTia


Public Class Nissan

    Public Sub ExportNissanCsi()
        Try
            Dim ExportForm As New frmNissanExportCsi
            ' ShowDialog blocks until the form closes, so Dispose runs only after the user has
            ' finished.
            ExportForm.ShowDialog()
            ExportForm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Nissan_ExportNissanCsi - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub SetupGrassroots()
        Try
            Dim GrassrootsForm As New frmNissanGrassrootsSetup
            GrassrootsForm.ShowDialog()
            GrassrootsForm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Nissan_GrassrootsSetup - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

End Class
