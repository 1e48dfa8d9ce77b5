' Moves document files between the server and the local machine, reaching the server through a
' clsDmsData instance, and opens them. The two view methods read a server file's bytes, write them
' under the same file name into the temporary documents folder and pass that copy's path to
' Process.Start. The upload method goes the other way and sends a whole local file to a server
' path. Each method logs its exceptions through frmDmsBase.LogError, but only the upload rethrows,
' so only its callers see failures.
Imports System.IO
Imports DorleVo
Imports DorleVo.clsDmsData

Public Class ExternalFiles
    ''' <summary>
    ''' Only a non-empty byte array is copied and opened, and an empty read shows a message instead.
    ''' ReadFile runs before the Try, so an exception from that read is not caught here.
    ''' </summary>
    Public Shared Sub ViewServerFile(Filename As String)
        Dim solrifen As New clsDmsData
        'get the file name part of the pathname
        Dim NewFileName As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, Path.GetFileName(Filename))

        Dim si As System.Diagnostics.ProcessStartInfo
        si = New System.Diagnostics.ProcessStartInfo
        Dim objP As New System.Diagnostics.Process
        Dim DocImage() As Byte
        DocImage = solrifen.ReadFile(Filename)
        Try
            If DocImage.Length > 0 Then
                ' FileMode.CreateNew throws if the file already exists, so any earlier copy with
                ' the same name is deleted first.
                If File.Exists(NewFileName) Then
                    File.Delete(NewFileName)
                End If

                Dim f As FileStream
                f = File.Open(NewFileName, FileMode.CreateNew)
                f.Write(DocImage, 0, DocImage.Length())
                f.Close()
                si.FileName = NewFileName
                objP.StartInfo = si
                objP.Start()
            Else
                clsDmsData.DmsMsgbox("Please contact Navigator's Helpdesk, as file upload is not enabled on your server", MsgBoxStyle.OkOnly, Nothing)
            End If
        Catch ex As Exception
            frmDmsBase.LogError("ExternalFiles_ViewServerFile - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike ViewServerFile, this creates the temporary folder if it is missing, and it writes and
    ''' opens the copy even when the read returned no bytes.
    ''' </summary>
    Public Shared Sub ViewServerFileInProg(Filename As String)
        Dim solrifen As New clsDmsData
        'get the file name part of the pathname
        Dim NewFileName As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, Path.GetFileName(Filename))

        Dim si As System.Diagnostics.ProcessStartInfo
        si = New System.Diagnostics.ProcessStartInfo
        Dim objP As New System.Diagnostics.Process
        Dim DocImage() As Byte
        DocImage = solrifen.ReadFile(Filename)
        Try
            If Not Directory.Exists(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory) Then
                Directory.CreateDirectory(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory)
            End If
            If File.Exists(NewFileName) Then
                File.Delete(NewFileName)
            End If
            Dim f As FileStream
            f = File.Open(NewFileName, FileMode.CreateNew)
            f.Write(DocImage, 0, DocImage.Length())
            f.Close()
            si.FileName = NewFileName
            objP.StartInfo = si
            objP.Start()
        Catch ex As Exception
            frmDmsBase.LogError("ExternalFiles_ViewServerFileInProg - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the whole local file into memory and writes it to RemoteFileName on the server.
    ''' FileShare.ReadWrite lets it read a file that another program still has open for writing.
    ''' </summary>
    Public Shared Sub UploadFileToServer(LocalFileName As String, RemoteFileName As String)
        Try

            Dim solrifen As New clsDmsData
            Dim fs As FileStream
            Dim bi() As Byte
            fs = File.Open(LocalFileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Try
                ' The upper bound is Length - 1, so a 10-byte file gives indices 0 to 9 and an
                ' empty file gives an empty array. CInt throws for files larger than
                ' Integer.MaxValue bytes.
                ReDim bi(CInt(fs.Length) - 1)
                fs.Read(bi, 0, CInt(fs.Length))
                solrifen.WriteFile(RemoteFileName, bi)
            Finally
                fs.Close()
            End Try
        Catch ex As Exception
            frmDmsBase.LogError("ExternalFiles_UploadFileToServer - Error: " & ex.Message)
            ' The exception is rethrown after logging so the caller learns that the upload failed.
            Throw
        End Try
    End Sub
#Region "View File "
    ''' <summary>
    ''' The URL or path is passed unchanged as the process file name, with no check on its form.
    ''' </summary>
    Public Shared Sub ViewLinkedFile(url As String)
        Try
            Dim si As New System.Diagnostics.ProcessStartInfo
            Dim objP As New System.Diagnostics.Process
            si.FileName = url
            objP.StartInfo = si
            objP.Start()
        Catch ex As Exception
            frmDmsBase.LogError("ExternalFiles_ViewLinkedFile - Error: " & ex.Message)
        End Try
    End Sub

#End Region

End Class
