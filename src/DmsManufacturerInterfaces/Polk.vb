Public Class Polk

    Public Sub setupPolk()
        Dim frmSetup As New frmPolkSetup
        frmSetup.ShowDialog()

        ' and it seems WinForms has a good habit of not cleaning things up properly
        Try
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
            ' here. Any error from that is ignored.
            frmSetup.Dispose()
        Catch
        Finally
            frmSetup = Nothing
        End Try
    End Sub

    Public Sub resendPolk()
        Dim frmpolkresend As New frmPolkResend
        frmpolkresend.ShowDialog()

        ' and it seems WinForms has a good habit of not cleaning things up properly
        Try
            frmpolkresend.Dispose()
        Catch
        Finally
            frmpolkresend = Nothing
        End Try
    End Sub

End Class
