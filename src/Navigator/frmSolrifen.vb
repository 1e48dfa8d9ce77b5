''' <summary>
''' The main window (named frmDms). Its base logs in, builds the main menu and fills the side panel
''' when it loads; closing it ends the program.
''' </summary>
Public Class frmSolrifen
    Inherits TalvoTia.frmDmsBaseWithMenu

    Public Sub New()
        MyBase.New()
        Me.Name = "frmDms"
        Me.Text = "Navigator"
    End Sub

    ' Runs after the base's Load has logged in: connects the workstation's phone line with its saved
    ' settings (none saved: it stays unconnected; one that cannot be connected: says why, and the
    ' window goes on).
    Private Sub frmSolrifen_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Plugins.NavigatorPhone.PhoneCallService.Start()
        Catch ex As Exception
            MessageBox.Show("The phone system could not be connected: " & ex.Message, Me.Text)
        End Try
    End Sub

End Class
