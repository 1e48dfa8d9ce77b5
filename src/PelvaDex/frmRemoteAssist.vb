''' <summary>
''' Closes on one button; the other, when dms.data("code") is non-empty, opens the Zoho Assist
''' viewer join page with that code as its key query value, then closes.
''' </summary>
Public Class frmRemoteAssist

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        If dms.data("code") = "" Then Exit Sub

        LaunchZoho()
        Me.Close()
    End Sub

    Private Sub LaunchZoho()
        Dim Proc As System.Diagnostics.Process
        Proc = System.Diagnostics.Process.Start("https://assist.zoho.com/viewer-assist.do?viewer=html&src=join_page&key=" & dms.data("code"))
    End Sub
End Class
