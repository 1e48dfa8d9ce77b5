Imports DmsObjects
Imports DorleVo
Imports DmsInterfaces

''' <summary>
''' Lets the user pick a picture, shrinks it to about 200 KB or less, uploads it, and builds its web
''' address.
''' </summary>
Public Class EmailImages
    Private _dms As New DorleVo.clsDmsData
    Private ser As String

    Public Sub New()
        ser = _dms.GetDmsServerName.Replace(".", "")
    End Sub

    ''' <summary>
    ''' link=False returns the bare image URL. link=True returns an img tag, wrapped in an anchor if
    ''' a URL is entered. Cancelling the dialog, or a failed upload, returns "".
    ''' </summary>
    Public Function AddImage(link As Boolean) As String

        Dim ImageFile As String
        Dim imageName As String

        ImageFile = GetImageFile()

        If ImageFile <> "" Then
            If link Then
                Dim url As String
                url = _dms.InputBox("URL link", "Add URL link", "")

                If url <> "" Then
                    If Not url.Contains("http") Then
                        url = "http://" & url
                    End If

                    ' The quote pairs build alt="" src="...", which gives the image an empty alt
                    ' attribute.
                    imageName = "<a href=" & """" & url & """><img alt=""" & """" & " src=""http://software.example/emailimages/" & ImageFile & """ /></a>"
                Else
                    imageName = "<img alt=""" & """" & " src=""http://software.example/emailimages/" & ImageFile & """ />"
                End If
            Else
                imageName = "http://software.example/emailimages/" & ImageFile
            End If

        Else
            imageName = ""
        End If

        Return imageName

    End Function

    Public Sub OnShowing(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.XtraMessageShowingArgs)
        e.Buttons(DialogResult.OK).Visible = True
    End Sub

    Private Function CheckFileSize(fName As String) As String

        Dim file_size As Int32

        ' Sizes are rounded to whole KB, so 200.4 KB is left alone and 200.6 KB (rounded to 201)
        ' is shrunk.
        file_size = Math.Round(FileLen(fName) / 1024, 0)

        Dim imgFile As String

        ' This is a fixed temp name that every call and every pass overwrites. UploadImage deletes
        ' it after sending.
        imgFile = Application.StartupPath & "\test.jpg" ' Path to Temp file 

        If file_size > 200 Then
            Dim myImageSize As System.Drawing.Image

            ' The ratio stays 1, so each pass cuts 1% off the last result. For example, 1000x800
            ' becomes 990x792, then 980x784.
            Dim resize_ratio As Int32 = 1

            ' creating a new instance to resize and saving it in the temp file
            myImageSize = System.Drawing.Image.FromFile(fName)

            While file_size > 200
                Dim myReSizeImageWidth, myReSizeImageHeight As Int32


                myReSizeImageWidth = Int(myImageSize.Width - (myImageSize.Width * (resize_ratio / 100)))
                myReSizeImageHeight = Int(myImageSize.Height - (myImageSize.Height * (resize_ratio / 100)))

                'Graphics: GDI+ basic drawing interface

                Dim myThumbnail As System.Drawing.Bitmap = New System.Drawing.Bitmap(myReSizeImageWidth, myReSizeImageHeight)

                'Provides methods for drawing objects to the display device.
                'In summary, Graphics provides your application with the ability to display vector graphics on the display surface. 
                '(Note that Graphics is for display on screen; to render on a printer, you use classes like PrintDocument )
                Dim myImage As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(myThumbnail)
                myImage.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.Default

                myImage.DrawImage(myImageSize, 0, 0, myReSizeImageWidth, myReSizeImageHeight)

                ' Output is always JPEG, whatever the source format.
                myThumbnail.Save(imgFile, System.Drawing.Imaging.ImageFormat.Jpeg)

                'checking the size of Temp since the Image is saved in Temp file now
                file_size = Math.Round(FileLen(imgFile) / 1024, 0)
                'after checking the image size in temp directory we load the image from Temp directory

                myImageSize = SafeImageFromFile(imgFile)
            End While

            'After dumping the file directly to the path store it with a new name
            CheckFileSize = imgFile

        Else
            ' An empty result tells GetImageFile to upload the original file.
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Image.FromFile keeps its file locked. This reads the file into memory, so the next pass can
    ''' overwrite the temp file; the memory stream stays open with the image, as GDI+ needs.
    ''' </summary>
    Private Shared Function SafeImageFromFile(path As String) As Image
        Return Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(path)))
    End Function

    Private Function GetImageFile() As String

        Dim dialogOpen As New OpenFileDialog
        Dim Fname As String

        dialogOpen.InitialDirectory = "c:\"
        dialogOpen.Filter = "Picture file|*.jpg;*.png"
        dialogOpen.ShowHelp = False

        If dialogOpen.ShowDialog() = DialogResult.OK Then
            Fname = CheckFileSize(dialogOpen.FileName)

            If Fname = "" Then
                Fname = UploadImage(False, dialogOpen.FileName, "")
            Else
                Fname = UploadImage(True, dialogOpen.FileName, Fname)
            End If

            Return Fname
        Else
            Return ""
        End If

    End Function

    Private Function UploadImage(newF As Boolean, fnam As String, Optional tempLoc As String = "") As String

        Dim ext As String
        Dim name As String

        ext = IO.Path.GetExtension(fnam)

        ' Date.Now becomes text in the current culture. Only ':', '/' and spaces are stripped, and
        ' names repeat within one second.
        name = Date.Now
        name = name.Replace(":", "")
        name = name.Replace("/", "")
        name = name.Replace(" ", "")

        name = ser & name & ext

        ' The target name keeps the extension of the file the user picked.
        If Not SendImageFile(If(newF, tempLoc, fnam), name) Then name = ""

        If newF Then
            ' SendImageFile catches its own errors, so this delete runs even after a failed
            ' upload.
            IO.File.Delete(tempLoc)
        End If

        Return name

    End Function

    Public Function SendImageFile(ByVal FileName As String, ByVal TargetName As String) As Boolean
        Dim MS As System.IO.MemoryStream
        Dim Buffer() As Byte
        Dim webfile As String
        Dim ReadBuffer() As Byte

        Try
            webfile = IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerIncomingDirectory, TargetName)

            ' Read our file into memory
            MS = New System.IO.MemoryStream
            Using FS As New System.IO.FileStream(FileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                ReDim Buffer(FS.Length - 1)
                FS.Read(Buffer, 0, Buffer.Length)

                ' Write the memory stream onto the webserver
                _dms.WriteFile(webfile, Buffer)
            End Using

            ReadBuffer = _dms.ReadFile(webfile)

            ' Dump the file to a new location and name it 
            MS.Write(ReadBuffer, 0, (ReadBuffer.GetLongLength(0)))
            MS.Dispose()
            MS = Nothing

            ' The file must already be on the server before the program is called. Field 1 holds
            ' the folder and field 2 the name.
            _dms.CreateRecordOnly("savefile")
            _dms.set_data("savefile", 1, 0, 0, Navigator.Core.Common.Helpers.FolderHelper.ServerIncomingDirectory)
            _dms.set_data("savefile", 2, 0, 0, TargetName)
            _dms.set_record("respond", _dms.CallProg("WIN.UPLOAD.EMAIL.IMAGE", _dms.get_record("savefile")))
            Return True
        Catch uex As Exception
            ' Failures are shown, never rethrown; False makes UploadImage return "", so no link
            ' is built.
            clsDmsData.DmsMsgbox(uex.Message, MsgBoxStyle.Exclamation, "Add image error")
            Return False
        End Try
    End Function

End Class
