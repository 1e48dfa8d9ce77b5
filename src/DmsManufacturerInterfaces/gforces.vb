''' <summary>
''' Shows the setup form modally and disposes of it afterwards. Any exception is written as a
''' diagnostic through a new base form instead of propagating.
''' </summary>
Public Class gforces
    Public Sub setup()
        Try
            Dim myform As New frmGforcesSetup
            myform.ShowDialog()
            myform.Dispose()
        Catch ex As Exception
            Dim myform As New TalvoTia.frmDmsBase
            myform.WriteDiagnostics("gforces_setup - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
