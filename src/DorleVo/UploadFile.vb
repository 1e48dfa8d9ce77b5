' Lets a user pick a local file or picture, uploads it over FTP under a generated name and returns
' an HTML fragment (a download link or an img tag) that points at the hosted copy. AddAttachment
' and AddImage open a file dialog through GetAttachedFile or GetImageFile, and both pass the
' chosen path to df. df builds the remote name from the DMS server name plus a timestamp and the
' original extension, then calls SendFile. Pictures over 500 KB are first shrunk by CheckFileSize
' into a temporary JPEG in the startup folder, which df deletes after the upload. A cancelled
' dialog or a failed upload gives "" all the way back to the caller.
Imports System
Imports System.Windows
Imports System.IO
Imports System.Drawing


Public Class UploadFile

    Dim _SOLRIFEN As New clsDmsData
    Dim ser As String = _SOLRIFEN.GetDmsServerName
    Sub New()
        ' Field initialisers run before this body, so ser already holds the server name here; its
        ' dots are stripped so it can prefix remote file names, e.g. "a.b" becomes "ab".
        ser = ser.Replace(".", "")
    End Sub

    Public Function AddAttachment() As String
        Dim f As String = GetAttachedFile()
        ' A cancelled dialog or failed upload returns "" before any link text is asked for.
        If f = "" Then Return ""
        Dim t As String = _SOLRIFEN.InputBox("URL Text", "Add URL text", "")
        Return "<a href = ""http://media.example/emailimages/" & f & """ download>" & t & "</a>"
    End Function

    Public Function AddImage(link As Boolean) As String
        Dim f As String = GetImageFile()
        Dim ret As String = ""
        If f <> "" Then
            If link = True Then
                Dim t As String = _SOLRIFEN.InputBox("URL link", "Add URL link (leave blank for none)", "")
                If t <> "" Then
                    If Not t.Contains("http") Then t = "http://" & t
                    ret = "<a href=""" & t & """><img alt="""" src=""http://media.example/emailimages/" & f & """ /></a>"
                Else
                    ' A blank link entry falls back to the plain image tag.
                    ret = "<img alt="""" src=""http://media.example/emailimages/" & f & """ />"
                End If
            Else
                ret = "<img alt="""" src=""http://media.example/emailimages/" & f & """ />"
            End If
        End If
        Return ret
    End Function

    Public Sub OnShowing(sender As Object, e As DevExpress.XtraEditors.XtraMessageShowingArgs)
        ' Shows the OK button of the DevExpress message box as it is displayed.
        Dim btn As Control = e.Buttons(DialogResult.OK)
        btn.Visible = True
    End Sub

    Private Function CheckFileSize(ByVal FName As String) As String
        ' The file size in KB is rounded, e.g. 700,000 bytes / 1024 = 683.6 gives 684.
        Dim Kbytes As Integer = Math.Round(FileLen(FName) / 1024, 0)

        Dim newFN As String = Application.StartupPath & "\test.jpg"

        ' Files of 500 KB or less return "", which GetImageFile takes as "upload the original".
        If Kbytes > 500 Then
            Dim cmBy = 1
            Dim img As Image = Image.FromFile(FName)
            While Kbytes > 500
                ' Each pass shrinks the current image by 1 percent and truncates, e.g. 2000x1500
                ' becomes 1980x1485, then re-encodes as JPEG and measures again until the file is
                ' 500 KB or less.
                Dim w As Integer = Int(img.Width - (img.Width * (cmBy / 100)))
                Dim h As Integer = Int(img.Height - (img.Height * (cmBy / 100)))
                Dim bmp = New Bitmap(w, h)
                Dim gPhoto = Graphics.FromImage(bmp)
                gPhoto.InterpolationMode = Drawing2D.InterpolationMode.Default
                gPhoto.DrawImage(img, 0, 0, w, h)
                bmp.Save(newFN, System.Drawing.Imaging.ImageFormat.Jpeg)
                Kbytes = Math.Round(FileLen(newFN) / 1024, 0)
                ' Reloading through SafeImageFromFile leaves newFN unlocked, so the next pass can
                ' overwrite it.
                img = SafeImageFromFile(newFN)
            End While
            Return newFN
        End If

        Return ""
    End Function

    Private Shared Function SafeImageFromFile(ByVal path As String) As Image
        ' Decoding from an in-memory copy keeps no lock on path, unlike Image.FromFile.
        Return Image.FromStream(New MemoryStream(File.ReadAllBytes(path)))
    End Function

    Private Function GetImageFile() As String
        Dim ret As String
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.InitialDirectory = "c:\"
        OpenFileDialog1.Filter = "Picture file|*.jpg;*.png"
        OpenFileDialog1.ShowHelp = False
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ret = CheckFileSize(OpenFileDialog1.FileName)
            ' A resized temp file is passed with True so df deletes it after the upload; the
            ' user's original is never deleted.
            If ret = "" Then
                ret = df(False, OpenFileDialog1.FileName)
            Else
                ret = df(True, ret)
            End If
            Return ret
        End If
        Return ""
    End Function

    Private Function GetAttachedFile() As String
        Dim ret As String
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.InitialDirectory = "c:\"
        OpenFileDialog1.Filter = "All files|*.*|Picture file|*.jpg;*.png;*.bmp|PDF file|*.pdf"
        OpenFileDialog1.ShowHelp = False
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ret = df(False, OpenFileDialog1.FileName)
        Else
            Return ""
        End If
        Return ret
    End Function

    Private Function df(newF As Boolean, fnam As String) As String
        Dim fn As String = IO.Path.GetExtension(fnam)
        ' Date.Now is formatted in the current culture, and removing colons, slashes and spaces
        ' turns a time such as "10:30:15" into "103015".
        Dim nfn As String = Date.Now
        nfn = nfn.Replace(":", "")
        nfn = nfn.Replace("/", "")
        nfn = nfn.Replace(" ", "")
        Dim nf As String = ser & nfn & fn
        ' An upload that fails leaves nf as "", so the caller builds no link.
        If Not SendFile(fnam, nf) Then nf = ""
        ' The temp file is deleted whether or not the upload succeeded.
        If newF Then File.Delete(fnam)
        Return nf
    End Function

    ''' <summary>
    ''' Exceptions stop here and are shown, not passed on; False tells df the upload failed, so it
    ''' returns "" and no link is built.
    ''' </summary>
    Public Function SendFile(ByVal FileName As String, ByVal TargetName As String) As Boolean
        Try
            ' TargetName is appended to the fixed upload folder, matching the folder that the
            ' returned links point to.
            Dim Request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://upload.example/software/EmailImages/" + TargetName)
            Request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            Request.Credentials = New System.Net.NetworkCredential("FTP_USER", "FTP_PASSWORD")
            Dim sourceStream As New StreamReader(FileName)
            ' The whole file is read into memory so ContentLength can be set before the request
            ' stream opens.
            Dim fileContents() As Byte = File.ReadAllBytes(FileName)
            sourceStream.Close()
            Request.ContentLength = fileContents.Length

            Dim requestStream As Stream = Request.GetRequestStream()
            requestStream.Write(fileContents, 0, fileContents.Length)
            requestStream.Close()

            ' Getting the response completes the FTP transfer, and any server error surfaces here
            ' as an exception.
            Dim response As System.Net.FtpWebResponse = Request.GetResponse()
            Dim Message As String = response.StatusDescription
            response.Close()
            Return True
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Add image error")
            Return False
        End Try
    End Function

End Class
