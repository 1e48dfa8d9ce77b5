''' <summary>
''' Opens the log or setup form modally; Using disposes each form once it closes.
''' </summary>
Public Class VwLms
    Sub New()

    End Sub
    Sub ShowLogsForm()
        Using f As New frmLmsLogs
            f.ShowDialog()
        End Using
    End Sub
    Sub ShowSetupForm()
        Using f As New frmLmsSetup
            f.ShowDialog()
        End Using
    End Sub
End Class
