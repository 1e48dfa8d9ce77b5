''' <summary>
''' Shows XML text that the caller assigns to Xml before the form loads.
''' </summary>
Public Class frmFgaXmlViewer
    Public Xml As String
    Private Sub frmFgaXmlViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtXml.Text = Xml
    End Sub
End Class
