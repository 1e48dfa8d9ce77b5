Public Class autoexposure

    Public Sub ShowAutoExposureSettings()
        Try
            ' Failures here are shown to the user, not passed to the caller.
            Dim frmFeed As New frmAutoexposureFeedSetup
            frmFeed.ShowDialog()
            frmFeed.Dispose()
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub


End Class
