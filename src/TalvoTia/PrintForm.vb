Imports System.Drawing.Printing

''' <summary>
''' Prints a picture of a form: the window is drawn into a bitmap, which is scaled to fit the page
''' margins. Automatic turns the page to landscape when the window is wider than it is high.
''' </summary>
Public Class PrintForm

    Public Enum OrientationENum
        Automatic
        Lanscape
    End Enum

    Private ReadOnly _form As Form
    Private _image As Bitmap

    Public Property Orientation As OrientationENum = OrientationENum.Automatic
    Public Property PreviewOnly As Boolean = False

    Public Sub New(form As Form)
        _form = form
    End Sub

    Public Sub Print()
        _image = New Bitmap(Math.Max(_form.Width, 1), Math.Max(_form.Height, 1))
        _form.DrawToBitmap(_image, New Rectangle(0, 0, _image.Width, _image.Height))
        Try
            Using doc As New PrintDocument()
                doc.DocumentName = _form.Text
                doc.DefaultPageSettings.Landscape = Orientation = OrientationENum.Lanscape OrElse _image.Width > _image.Height
                AddHandler doc.PrintPage, AddressOf PrintPage
                If PreviewOnly Then
                    Using preview As New PrintPreviewDialog()
                        preview.Document = doc
                        preview.ShowDialog()
                    End Using
                Else
                    doc.Print()
                End If
            End Using
        Finally
            _image.Dispose()
            _image = Nothing
        End Try
    End Sub

    Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
        Dim area As Rectangle = e.MarginBounds
        Dim scale As Double = Math.Min(area.Width / _image.Width, area.Height / _image.Height)
        If scale > 1 Then scale = 1
        e.Graphics.DrawImage(_image, area.Left, area.Top, CInt(_image.Width * scale), CInt(_image.Height * scale))
        e.HasMorePages = False
    End Sub

End Class
