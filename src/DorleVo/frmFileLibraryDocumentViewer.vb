' Shows a file read through clsDmsData: images appear in the picture editor and PDFs in the PDF
' viewer. Any other type is written to the temp docs folder and opened with its default program,
' and the form then closes. Loading runs on a worker thread started from the Load handler, so each
' control update goes through Invoke. When Editable is set, the edit button opens the image
' editor, and closing through DmsButton1 afterwards writes the edited image back to the same path.
Imports System.IO
Public Class frmFileLibraryDocumentViewer


    Private _editable As Boolean
    Private _ImageFileName As String
    Private _Edited As Boolean = False
    Public Property Editable() As Boolean
        Get
            Return _editable
        End Get
        Set(ByVal value As Boolean)
            _editable = value
            ' The edit button is shown only while the form is editable.
            btnedit.Visible = value
        End Set
    End Property

    Public Sub New(ByVal FileName As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _ImageFileName = FileName
    End Sub
    Private Function LoadImage()
        Dim FileExt As String = Path.GetExtension(_ImageFileName)
        FileExt = FileExt.ToLower
        Dim Dms As New clsDmsData()
        ' Both viewers are hidden first so that only the one matching the extension becomes
        ' visible.
        PictureEdit1.Invoke(Sub() PictureEdit1.Visible = False)
        PdfViewer1.Invoke(Sub() PdfViewer1.Visible = False)

Select Case FileExt
    Case ".jpg", ".png", ".svg", ".gif"
        PictureEdit1.Invoke(Sub() PictureEdit1.Visible = True)
       Dim Data As Byte() = Dms.ReadFile(_ImageFileName)
       Dim loadedImage As System.Drawing.Image
       Dim stream = New System.IO.MemoryStream(Data)
       ' The stream is left open because an image loaded with Image.FromStream needs its stream
       ' for as long as the image is used.
       loadedImage = System.Drawing.Image.FromStream(stream)
       PictureEdit1.Invoke(Sub() PictureEdit1.Image = loadedImage)
    Case ".pdf"
        PdfViewer1.Invoke(Sub() PdfViewer1.Visible = True)
        Dim Data As Byte() = Dms.ReadFile(_ImageFileName)

        Dim stream = New System.IO.MemoryStream(Data)
        PdfViewer1.Invoke(Sub()
                              PdfViewer1.LoadDocument(stream)
                              PdfViewer1.Show()
                          End Sub)
    Case Else
        Dim data As Byte() = Dms.ReadFile(_ImageFileName)
        Dim pth As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, Path.GetFileName(_ImageFileName))
        ' The old copy is deleted because FileMode.CreateNew throws if the file already exists.
        If System.IO.File.Exists(pth) Then
            System.IO.File.Delete(pth)
        End If

        Dim aFile As IO.FileStream = New IO.FileStream(pth, IO.FileMode.CreateNew, IO.FileAccess.ReadWrite)
        aFile.Write(data, 0, data.Length)
        aFile.Close()
        Process.Start(pth)
        ' Closing goes through Invoke because this code runs on the worker thread.
        Me.Invoke(Sub() Me.Close())
End Select
    End Function

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        If _Edited Then
            Me.Hide()

            Dim dms = New clsDmsData()
            Using m = New MemoryStream()
                ' JPEG is the default, so any extension other than ".png" or ".gif" (for example
                ' ".jpg") is saved as JPEG.
                Dim fmt As System.Drawing.Imaging.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg
                Select Case Path.GetExtension(_ImageFileName).ToLower
                    Case ".png"
                        fmt = System.Drawing.Imaging.ImageFormat.Png
                    Case ".gif"
                        fmt = System.Drawing.Imaging.ImageFormat.Gif
                End Select
                image.Save(m, fmt)
                dms.WriteFile(_ImageFileName, m.ToArray())
            End Using
        End If
        Me.Close()
    End Sub

    Private Sub btnedit_Click(sender As Object, e As EventArgs) Handles btnedit.Click
        PictureEdit1.ShowImageEditorDialog()
        _Edited = True
    End Sub

    Public ReadOnly Property image() As Image
        Get
            Return PictureEdit1.Image
        End Get
    End Property

    Private Async Sub frmFileLibraryDocumentViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim screenWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width
        Dim screenHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height
        ' The form takes 90% of the working area. For example, a width of 1920 gives 1728, and the
        ' left edge is then (1920 - 1728) \ 2 = 96, which centres the form.
        Dim newWidth As Integer = screenWidth * 0.9
        Dim newHeight As Integer = screenHeight * 0.9
        Me.Size = New Size(newWidth, newHeight)
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = New Point((screenWidth - newWidth) \ 2, (screenHeight - newHeight) \ 2)
        ' Reading the file on a worker thread keeps the form responsive while the data loads.
        Await Task.Run(AddressOf LoadImage)
    End Sub
End Class
