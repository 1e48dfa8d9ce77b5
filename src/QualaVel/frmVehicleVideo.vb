' Displays a video page in a web browser control and stops the browser when the form closes.
Imports System.ComponentModel

Public Class frmVehicleVideo

    Public Sub New(VideoUrl As String)
        ' The WebBrowser control needs a single-threaded apartment thread.
        Threading.Thread.CurrentThread.TrySetApartmentState(Threading.ApartmentState.STA)
        InitializeComponent()
        WebBrowser1.Url = New Uri(VideoUrl)

    End Sub

    Private Sub frmVehicleVideo_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Any error from Stop is ignored, so closing goes ahead.
        Try
            WebBrowser1.Stop()
        Catch ex As Exception

        End Try

    End Sub
End Class
