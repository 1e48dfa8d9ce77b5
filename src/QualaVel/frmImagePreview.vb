''' <summary>
''' Displays the passed bitmap stretched to exactly xco by yco pixels in tmpPic2, with the form
''' auto-sizing around it and redrawing the box on load.
''' </summary>
Public Class frmImagePreview


    Public Sub New(ByVal img As System.Drawing.Bitmap, ByVal xco As Integer, ByVal yco As Integer)
        ' This call must come first, because the picture box is set up by the designer code it
        ' runs.
        Me.InitializeComponent()
        tmpPic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        tmpPic2.Width = xco
        tmpPic2.Height = yco
        tmpPic2.Image = CType(img, System.Drawing.Image)
        AutoSize = True
    End Sub
    Private Sub frmImagePreview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tmpPic2.Refresh()
    End Sub

End Class
