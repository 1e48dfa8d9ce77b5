''' <summary>
''' Window clsDmsData.DisplayWebBrowser opens on its own thread to show a page; stopWebBrowser closes it.
''' </summary>
Public Class frmWebBrowser
    Inherits System.Windows.Forms.Form

    Private ReadOnly _browser As New DmsWebBrowser With {.Dock = DockStyle.Fill}

    Public Sub New(url As String)
        Me.Text = url
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Size = New Size(1024, 768)
        Me.Controls.Add(_browser)
        _browser.Url = url
    End Sub

End Class
