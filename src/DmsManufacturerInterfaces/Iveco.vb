''' <summary>
''' Opens one of three modal dialog windows on request and frees it once closed. Each of the three
''' dialog methods creates its form, blocks on ShowDialog until the user closes it, then disposes
''' it. Failures are not rethrown but written as trace messages prefixed with the method's label.
''' </summary>
Public Class Iveco

    Public Sub New()
    End Sub

    Private Sub WriteDiagnostics(ByVal ex As String)
        System.Diagnostics.Trace.WriteLine(ex)
    End Sub

    Public Sub ExportIvecoCsi()
        Try
            Dim _frmIvecoCsiExport As New frmIvecoCsiExport
            _frmIvecoCsiExport.ShowDialog()
            ' Errors thrown by Dispose are swallowed here, so they never reach the outer handler
            ' and are never traced.
            Try
                _frmIvecoCsiExport.Dispose()
            Catch

            Finally
                _frmIvecoCsiExport = Nothing
            End Try
        Catch ex As Exception
            ' Only the exception message is traced, so the stack trace is lost.
            WriteDiagnostics("Iveco_ExportIvecoCsi - Error: " & ex.Message)
        End Try
    End Sub


    Public Sub IvecoNextSettings()
        Try
            Dim _frmIvecoNextSettings As New frmIvecoNextSettings
            _frmIvecoNextSettings.ShowDialog()
            Try
                _frmIvecoNextSettings.Dispose()
            Catch

            Finally
                _frmIvecoNextSettings = Nothing
            End Try
        Catch ex As Exception
            WriteDiagnostics("Iveco_NextSettings - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub IvecoNextLogs()
        Try
            Dim _frmIvecoNextLogs As New frmIvecoNextLogs
            _frmIvecoNextLogs.ShowDialog()
            Try
                _frmIvecoNextLogs.Dispose()
            Catch

            Finally
                _frmIvecoNextLogs = Nothing
            End Try
        Catch ex As Exception
            WriteDiagnostics("Iveco_NextLogs - Error: " & ex.Message)
        End Try
    End Sub
End Class
