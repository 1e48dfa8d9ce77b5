''' <summary>
''' Shows the CodeWeavers setup form as a modal dialog and disposes it once the dialog closes.
''' </summary>
Public Class codeweavers
    Public Sub Setup()
        Dim frmSetup As New frmCodeWeaversSetup()
        frmSetup.ShowDialog()
        frmSetup.Dispose()
    End Sub
End Class
