''' <summary>
''' Shows the page at Url. It hands the page on to the WinForms WebBrowser; where no browser engine
''' is available it keeps the address and shows it as text.
''' </summary>
Public Class DmsWebBrowser
    Inherits System.Windows.Forms.UserControl

    Private _url As String
    Private _browser As WebBrowser
    Private ReadOnly _address As New Label With {.Dock = DockStyle.Fill}

    Public Sub New()
        Try
            _browser = New WebBrowser With {.Dock = DockStyle.Fill}
            Me.Controls.Add(_browser)
        Catch
            _browser = Nothing
            Me.Controls.Add(_address)
        End Try
    End Sub

    Public Property Url As String
        Get
            Return _url
        End Get
        Set(value As String)
            _url = value
            _address.Text = If(value, "")
            If _browser IsNot Nothing AndAlso Not String.IsNullOrEmpty(value) Then
                Try
                    _browser.Navigate(value)
                Catch
                End Try
            End If
        End Set
    End Property

End Class
