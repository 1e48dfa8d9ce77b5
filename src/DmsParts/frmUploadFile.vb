' Lets the user pick one local file and give a description, then copies the file into the files
' folder under the server root, using a name not yet taken there. The chosen path and description
' are held in dms.data("File", 2) and dms.data("File", 1), so btnSelect must run before btnUpload.
' After the dialog returns OK, a caller reads Description and FileName.
Imports DorleVo.clsDmsData
Imports Navigator.Core.Common

Public Class frmUploadFile


    Private _FileName As String
    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try

            Dim fdFileDialog As New OpenFileDialog
            fdFileDialog.Title = "Select File to Upload"
            fdFileDialog.Multiselect = False
            fdFileDialog.ShowHelp = True
            fdFileDialog.InitialDirectory = "c:\"
            fdFileDialog.RestoreDirectory = True
            ' The dialog result is not checked, so a cancel leaves FileName empty, which btnUpload
            ' then rejects.
            fdFileDialog.ShowDialog()
            dms.data("File", 2) = fdFileDialog.FileName
            fdFileDialog.Dispose()

        Catch ex As Exception
            WriteDiagnostics("frmUploadFile_btnSelect_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        Try
            ' Or evaluates both sides, and either empty value blocks the upload.
            If dms.data("File", 1) = "" Or dms.data("File", 2) = "" Then
                DmsMsgbox("Fill in Description and select file!", MsgBoxStyle.Exclamation, "Upload File")
            Else
                ' The bare name is kept, with a numbered suffix when that name is already taken
                ' under files.
                _FileName = IO.Path.GetFileName(dms.data("File", 2))
                Dim DestinationFndName = IO.Path.Combine(Helpers.FolderHelper.ServerRootFolder, "files\" & _FileName)
                Dim suffix As Integer = 1
                ' A name counts as taken only when its size is above zero. With report.pdf and
                ' report_1.pdf present, the loop ends at report_2.pdf.
                While dms.GetFileSize(DestinationFndName) > 0
                    _FileName = IO.Path.GetFileNameWithoutExtension(dms.data("File", 2)) & "_" & suffix & IO.Path.GetExtension(dms.data("File", 2))
                    DestinationFndName = IO.Path.Combine(Helpers.FolderHelper.ServerRootFolder, "files\" & _FileName)
                    suffix += 1
                End While
                EvlaTo.ExternalFiles.UploadFileToServer(dms.data("File", 2), DestinationFndName)
                ' Only a finished upload closes the form with OK. An exception keeps it open with
                ' no result set.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmUploadFile_btnUpload_Click - Error: " & ex.Message)
            DmsMsgbox("Upload failed: " & ex.Message, MsgBoxStyle.Critical, "Upload File")
        End Try
    End Sub

    Public ReadOnly Property Description As String
        Get
            Return dms.data("File", 1)
        End Get
    End Property

    ''' <summary>
    ''' Holds only the final name without its folder, set once btnUpload has chosen it.
    ''' </summary>
    Public ReadOnly Property FileName As String
        Get
            Return _FileName
        End Get
    End Property

    Private Sub frmUploadFile_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
