' Shows the setup form modally, then disposes it, ignoring any error raised by Dispose.
Imports DorleVo

Public Class DmsReef

    Public Sub ShowSetup()

        Dim Frm As New frmReefSetup

        Frm.ShowDialog()
        Try
            Frm.Dispose()
        Catch
        End Try
        Frm = Nothing

    End Sub
End Class
