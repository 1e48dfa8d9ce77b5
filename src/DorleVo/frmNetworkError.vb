''' <summary>
''' Shown by DmsRemotes while a call to the DMS server is being retried; closed when the call gets
''' through or the retry is given up.
''' </summary>
Public Class frmNetworkError
    Inherits System.Windows.Forms.Form

    Private ReadOnly lblMessage As New Label

    Public Sub New()
        Me.Text = "DMS Network Error"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ControlBox = False
        Me.TopMost = True
        Me.ClientSize = New Size(360, 90)
        lblMessage.Dock = DockStyle.Fill
        lblMessage.TextAlign = ContentAlignment.MiddleCenter
        lblMessage.Text = "Connection to the Navigator database lost." & vbCrLf & "Trying to reconnect, please wait..."
        Me.Controls.Add(lblMessage)
    End Sub

End Class
