Public Class frmTopUpDocMail

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    Private Sub frmTopUpDocMail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim MyURL As String

            'Get the website address
            MyURL = "http://topup.mailservice.example/"
            Dim address As Uri
            ' New Uri throws on a malformed address, so a bad address is only logged and the page
            ' is never opened.
            address = New Uri(MyURL)
            Me.Text = "Navigator Click-to-Mail TopUp"
            Me.Width = 810
            Me.Height = 610
            If Not address Is Nothing Then
                Me.webBrwsr.Navigate(MyURL)

            End If
        Catch ex As Exception
            LogError("frmTopUpDocMail_frmTopUpDocMail_Load - Error: " & ex.Message)
        End Try
    End Sub
End Class
