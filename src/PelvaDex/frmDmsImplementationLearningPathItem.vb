' Lets the user attach a file to one record slot chosen by the vmc number. On load the form calls
' dms.createrecord with the handle "Data". An upload copies the chosen file to the server images
' directory and stores its name into "Data". Closing through btnClose writes "Data" back. The vmc
' number passed to the constructor is shared by the three Dms controls and the upload.
Imports Navigator.Core.Common
Imports DorleVo

Public Class frmDmsImplementationLearningPathItem
#Region "Class Variables"
    Private _vmc As Integer
#End Region

#Region "Form Loading & Initialization"
    ''' <summary>
    ''' The same vmc goes to all three controls and to _vmc, so the controls and the upload all use
    ''' one slot.
    ''' </summary>
    Public Sub New(vmc As Integer)
        InitializeComponent()

        DmsTextBox1.Vmc = vmc
        DmsCheckBox1.Vmc = vmc
        DmsTextBox2.Vmc = vmc
        _vmc = vmc
    End Sub

#End Region

#Region "User Input"
    Private Sub DmsLabel3_Click(sender As Object, e As EventArgs) Handles DmsLabel3.Click

    End Sub

#End Region

#Region "Form Functionality"
    Private Sub frmDmsImplementationLearningPathItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' UploadFile and btnClose both use the "Data" handle, so this call must run before either
        ' of them.
        dms.createrecord("Data", "PROFILE.TABLES", "DMS.JOB.ROLE", DorleVo.clsDmsData.ReadAction.Read)

    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Only this button writes the record, so a file name set by an upload is saved here.
        dms.WriteRecord("Data")
        Me.Hide()
        Close()
    End Sub

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        Using openFileDialog As New OpenFileDialog()
            openFileDialog.Title = "Select a file to upload"
            openFileDialog.Filter = "All Files (*.*)|*.*" ' You can adjust the filter as needed

            If openFileDialog.ShowDialog() = DialogResult.OK Then
                Dim selectedFilePath As String = openFileDialog.FileName
                ' Continue with the upload process
                UploadFile(selectedFilePath)
            End If
        End Using
    End Sub

    Private Sub UploadFile(filePath As String)
        Try
            ' Show some form of progress indicator
            btnUpload.Enabled = False
            ' Disabling the button stops a second upload starting while this one runs.
            btnUpload.Text = "Uploading..."

            ' Read the file into a byte array
            Dim fileBytes As Byte() = System.IO.File.ReadAllBytes(filePath)

            ' Get the file name
            Dim fileName As String = System.IO.Path.GetFileName(filePath)

            ' The file is saved under its bare name, so two files with the same name map to the
            ' same server path.
            dms.WriteFile(Helpers.FolderHelper.ServerImagesDirectory & "\" & fileName, fileBytes)

            ' Only the file name is stored, with 3, _vmc and 0 as the other arguments.
            dms.set_data("Data", 3, _vmc, 0, fileName)

        Catch ex As Exception
            ' Handle errors
            MessageBox.Show($"Upload failed: {ex.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Reset UI
            btnUpload.Enabled = True
            ' This runs in Finally, so the button is restored after both a successful and a failed
            ' upload.
            btnUpload.Text = "Upload File"
        End Try
    End Sub

#End Region

End Class
