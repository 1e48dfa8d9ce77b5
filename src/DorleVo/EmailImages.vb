' Lets a user pick a JPG or PNG, shrinks it when it is over 1200 KB, uploads it by FTP under a
' generated name and returns HTML or a URL for an email. AddImage drives the flow: GetImageFile
' shows the dialog, CheckFileSize may write a smaller copy to test.jpg in the startup folder, and
' UploadImage names the file, calls SendImageFile, then deletes the temp copy. Each step passes
' back an empty string when the user cancels or the upload fails.
Imports DevExpress.XtraEditors
Imports PrideRel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Net

Public Class EmailImages
    ''' <summary>
    ''' Supplies the DMS server name for image names and the InputBox used to ask for the link URL.
    ''' </summary>
    Dim _solrifen As New clsDmsData
    ''' <summary>
    ''' Read once when the object is built; dots are removed and the result prefixes every uploaded
    ''' file name.
    ''' </summary>
    Dim ser As String = _solrifen.GetDmsServerName.Replace(".", "")
    ''' <summary>
    ''' With link True this returns an img tag, wrapped in an anchor when a URL is entered. With
    ''' link False it returns the bare image URL. It returns "" when no file is chosen or the upload
    ''' fails.
    ''' </summary>
    Public Function AddImage(ByVal link As Boolean) As String
        Dim strHTML As String
        Dim Imagename As String = GetImageFile()
        If Imagename <> "" Then
            If link Then
                Dim strURL As String
                strURL = _solrifen.InputBox("URL link", "Add URL link", "")
                If strURL <> "" Then
                    ' The check looks for "http" anywhere in the text, so a bare host name gets
                    ' the prefix while https addresses and any text already containing http are
                    ' kept as they are.
                    If Not strURL.Contains("http") Then
                        strURL = "http://" & strURL
                    End If
                    strHTML = "<a href=""" & strURL & """><img alt="""" src=""" & "http://images.example/emailimages/" & Imagename & """ /></a>"
                Else
                    strHTML = "<img alt="""" src=""" & "http://images.example/emailimages/" & Imagename & """ />"
                End If
            Else
                strHTML = "http://images.example/emailimages/" & Imagename
            End If
        Else
            strHTML = ""
        End If
        Return strHTML
    End Function

    ''' <summary>
    ''' Handler for an XtraMessageBox showing event; it forces the OK button to be visible.
    ''' </summary>
    Sub OnShowing(ByVal sender As Object, ByVal e As XtraMessageShowingArgs)
        e.Buttons(DialogResult.OK).Visible = True
    End Sub
    ''' <summary>
    ''' Returns the path of a shrunk JPEG copy when the file rounds to more than 1200 KB, or "" when
    ''' the original is small enough to upload as it is.
    ''' </summary>
    Private Function CheckFileSize(ByVal fName As String) As String
        Dim strCheck As String
        Dim size As Integer
        ' FileLen gives bytes, and dividing by 1024 and rounding gives whole KB, so 1,300,000
        ' bytes gives 1270 KB and takes the shrink path.
        size = Math.Round(FileLen(fName) / 1024, 0)
        Dim fileNewName As String
        fileNewName = Application.StartupPath & "\test.jpg"
        If size > 1200 Then
            'large file


            Dim compRatio As Integer
            compRatio = 1
            Dim orig As Image
            orig = Image.FromFile(fName)
            ' compRatio stays 1, but orig is replaced by the last result on each pass, so every
            ' pass cuts 1% off the previous size and re-encodes as JPEG until the saved file is
            ' 1200 KB or less.
            Do While size > 1200



                ' Int truncates, so a 1000 x 800 image becomes 990 x 792 on the first pass and 980
                ' x 784 on the second.
                Dim width As Integer = Int(orig.Width - (orig.Width * (compRatio / 100)))
                Dim height As Integer = Int(orig.Height - (orig.Height * (compRatio / 100)))
                Dim thumbnailBitmap = New Bitmap(width, height)

                Dim thumbnailGraph = Graphics.FromImage(thumbnailBitmap)

                thumbnailGraph.InterpolationMode = InterpolationMode.Default

                thumbnailGraph.DrawImage(orig, 0, 0, width, height)


                ' test.jpg is overwritten on every pass, and its new size decides whether the loop
                ' runs again.
                thumbnailBitmap.Save(fileNewName, ImageFormat.Jpeg)
                size = Math.Round(FileLen(fileNewName) / 1024, 0)
                ' The image is read from a copy in memory so test.jpg stays unlocked for the
                ' next Save.
                orig = SafeImageFromFile(fileNewName)


            Loop


            strCheck = fileNewName
        Else
            strCheck = ""
        End If
        Return strCheck
    End Function
    ''' <summary>
    ''' Image.FromStream needs its stream for the life of the image, so the MemoryStream is not
    ''' closed here.
    ''' </summary>
    Private Shared Function SafeImageFromFile(ByVal path As String) As Image
        Dim safeImage As Image
        safeImage = Global.System.Drawing.Image.FromStream(New MemoryStream(File.ReadAllBytes(path)))
        Return safeImage
    End Function
    ''' <summary>
    ''' Returns the uploaded name, or "" when the dialog is cancelled or the upload fails.
    ''' </summary>
    Private Function GetImageFile() As String
        Dim Imagename As String
        Dim oFile As New OpenFileDialog
        oFile.InitialDirectory = "c:\"
        oFile.Filter = "Picture file|*.jpg;*.png"
        oFile.ShowHelp = False
        Dim result As DialogResult = oFile.ShowDialog()
        Dim checkSize As Boolean
        If result = DialogResult.OK Then ' Test result.
            Dim tempFileName As String
            tempFileName = CheckFileSize(oFile.FileName)
            ' An empty result means no shrinking was needed, so the original is uploaded and kept;
            ' otherwise the temp copy is uploaded and flagged for deletion.
            If tempFileName = "" Then
                checkSize = False
                Imagename = UploadImage(checkSize, oFile.FileName)
            Else
                checkSize = True
                Imagename = UploadImage(checkSize, tempFileName)
            End If

            GetImageFile = Imagename
        Else
            GetImageFile = ""
        End If

    End Function

    ''' <summary>
    ''' Builds the target name from the server prefix, the current date and time with colons,
    ''' slashes and spaces removed, and the source extension, which is .jpg for a shrunk copy.
    ''' </summary>
    Private Function UploadImage(ByVal newF As Boolean, ByVal fnam As String) As String
        Dim Ext As String = System.IO.Path.GetExtension(fnam)
        Dim dt As String
        ' Assigning a DateTime to a String uses the current culture's format, so the digits and
        ' their order depend on the machine's settings.
        dt = DateTime.Now
        dt = dt.Replace(":", "")
        dt = dt.Replace("/", "")
        dt = dt.Replace(" ", "")
        Dim strImageName As String = ser & dt & Ext

        If Not SendImageFile(fnam, strImageName) Then strImageName = ""
        If newF Then
            ' The temp copy is deleted whether or not the upload succeeded.
            File.Delete(fnam)
        End If
        Return strImageName
    End Function
    ''' <summary>
    ''' Every exception is caught and shown here; False tells UploadImage the transfer failed, so
    ''' it returns "" and no link is built.
    ''' </summary>
    Function SendImageFile(ByVal FileName As String, ByVal TargetName As String) As Boolean
        Try
            Dim request As FtpWebRequest = CType(WebRequest.Create("ftp://upload.example/software/EmailImages/" & TargetName), FtpWebRequest)
            request.Method = WebRequestMethods.Ftp.UploadFile
            request.Credentials = New NetworkCredential("<ftp-user>", "<ftp-password>")
            Dim sourceStream As New StreamReader(FileName)
            ' The whole file is read into memory so ContentLength can be set before the request
            ' stream is written; GetResponse completes the transfer, and any FTP error surfaces as
            ' an exception caught below.
            Dim fileContents As Byte() = IO.File.ReadAllBytes(FileName)
            sourceStream.Close()
            request.ContentLength = fileContents.Length

            Dim requestStream As Stream = request.GetRequestStream()
            requestStream.Write(fileContents, 0, fileContents.Length)
            requestStream.Close()

            Dim response As FtpWebResponse = CType(request.GetResponse(), FtpWebResponse)

            Dim gr As String = response.StatusDescription

            response.Close()
            Return True
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Add image error")
            Return False
        End Try

    End Function

End Class
