Public Class autoexposure

    Public Sub ShowAutoExposureSettings()
        Try
            ' Failures here are swallowed, so callers get no error back.
            Dim frmFeed As New frmAutoexposureFeedSetup
            frmFeed.ShowDialog()
            frmFeed.Dispose()
        Catch ex As Exception

        End Try

    End Sub


End Class
