' Edits one implementation-library record held in the "Data" record of the dms object. Populate
' loads the record by the id from a server program, fills the job-role and milestone repeaters and
' shows the stored picture. Each add or remove handler changes the multivalued fields, saves, then
' calls Populate again so the screen shows what the server returns. Thumbnails come from a YouTube
' URL, a picked image or the import dialog. They are written to the server images folder under a
' name built from field 1, which is also stored in field 4.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DorleVo
Imports System.Text.RegularExpressions
Imports System.Net
Imports System.Drawing.Imaging
Imports Navigator.Core.Common.Helpers

Public Class frmDmsImplemenatationLibraryEdit


    ''' <summary>
    ''' Record key, copied into field 1 by Populate before each load, so every file name built from
    ''' field 1 uses it.
    ''' </summary>
    Dim _id As String

    Public Sub New(ByVal Id As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _id = Id

    End Sub
    ''' <summary>
    ''' A new record takes its key from the "DMS.IMPLEMENTATION.LIBRARY" number sequence before
    ''' anything is loaded.
    ''' </summary>
    Public Sub New() ' New Record 

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _id = dms.GetNextNumber("DMS.IMPLEMENTATION.LIBRARY")

    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated
        ' The download is tried whenever the URL field does not begin with "youtube", including
        ' when that text is absent (IndexOf returns -1). ExtractVideoIdFromUrl then decides
        ' whether anything is fetched.
        If Not dms.Data("Data", 5).IndexOf("youtube") = 0 Then
            DownloadYouTubeThumbnail(dms.Data("Data", 5))
        End If

    End Sub

    Public Sub DownloadYouTubeThumbnail(ByVal youtubeUrl As String)
        ' Any failure (no network, missing thumbnail, bad image) is caught and ignored. Because
        ' field 4 is set only after DownloadFile returns, a failed download leaves the stored file
        ' name unchanged.
        Try
            ' Extract video ID from YouTube URL
            Dim videoId As String = ExtractVideoIdFromUrl(youtubeUrl)

            If Not String.IsNullOrEmpty(videoId) Then

                ' Construct the thumbnail URL
                Dim thumbnailUrl As String = $"https://img.youtube.com/vi/{videoId}/maxresdefault.jpg"

                ' Download thumbnail using WebClient
                Using client As New WebClient()


                    Dim CurrentDir As String = Navigator.Core.Common.Helpers.FolderHelper.AppDataDirectory
                    ' The local copy goes in the application data folder under the same name that
                    ' is later written to the server, e.g. key 17 gives
                    ' Implementation_Library_17.jpg.
                    Dim localFilePath As String = $"{CurrentDir}\Implementation_Library_{dms.Data("Data", 1)}.jpg"

                    ' Download the thumbnail image
                    client.DownloadFile(thumbnailUrl, $"{localFilePath}")



                    dms.Data("Data", 4) = "Implementation_Library_" & dms.Data("Data", 1) & ".jpg"


                    Dim FileData As Byte()
                    FileData = System.IO.File.ReadAllBytes(localFilePath)
                    ' The bytes are read back from disk and wrapped in a stream, so the picture
                    ' box and the server upload both use the same downloaded bytes.
                    Dim ms As New MemoryStream(FileData)
                    Dim img__1 As Image = Image.FromStream(ms)

                    PictureEdit1.Image = img__1


                    dms.WriteFile(FolderHelper.ServerImagesDirectory + "\" + "Implementation_Library_" & dms.Data("Data", 1) & ".jpg", ms.ToArray())


                End Using
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Function ExtractVideoIdFromUrl(ByVal url As String) As String
        ' Regular expression pattern to match YouTube video URLs
        Dim pattern As String = "youtube\.com/watch\?v=([a-zA-Z0-9_-]+)"

        Dim patternShort As String = "youtu.be/([a-zA-Z0-9_-]+)"

        ' Create a Regex object with the pattern
        Dim regex As New Regex(pattern)

        ' Match the URL against the pattern
        Dim match As Match = regex.Match(url)

        ' If the long form does not match, try the short form
        If Not match.Success Then

            ' The short form is tried only when the long form fails, e.g. "youtu.be/xyZ9" gives
            ' "xyZ9".
            Dim regexShort As New Regex(patternShort)
            match = regexShort.Match(url)


        End If

        If match.Success AndAlso match.Groups.Count > 1 Then
            Return match.Groups(1).Value
        Else
            ' If no video ID found, return Nothing
            Return Nothing
        End If
    End Function


    Private Sub rptMilestone_Load(sender As Object, e As EventArgs) Handles rptMilestone.Load

    End Sub

    Private Sub btnImportYoutube_Click(sender As Object, e As EventArgs) Handles btnImportYoutube.Click

        Dim ImportYoutube As New frmDmsImplementationLibraryImportYoutube
        ImportYoutube.ShowDialog()
        ' An empty image URL means the import dialog was closed without choosing a video, so no
        ' fields are changed.
        If ImportYoutube.imageUrl = "" Then Exit Sub

        dms.Data("Data", 2) = ImportYoutube.Title
        dms.Data("Data", 3) = ImportYoutube.Description
        dms.Data("Data", 5) = ImportYoutube.Url

        ' Unlike DownloadYouTubeThumbnail, this block has no Try, so a failed download or
        ' unreadable image raises out of the click handler after fields 2, 3 and 5 have already
        ' been set.
        Using client As New WebClient()


            dms.Data("Data", 4) = "Implementation_Library_" & dms.Data("Data", 1) & ".jpg"

            Dim localFilePath As String = Navigator.Core.Common.Helpers.FolderHelper.AppDataDirectory + "/" + dms.Data("Data", 4)
            ' Download the thumbnail image
            client.DownloadFile(ImportYoutube.imageUrl, $"{localFilePath}")

            dms.Data("Data", 4) = "Implementation_Library_" & dms.Data("Data", 1) & ".jpg"


            Dim FileData As Byte()
            FileData = System.IO.File.ReadAllBytes(Navigator.Core.Common.Helpers.FolderHelper.AppDataDirectory + "\" + dms.Data("Data", 4))
            Dim ms As New MemoryStream(FileData)
            Dim img__1 As Image = Image.FromStream(ms)

            PictureEdit1.Image = img__1

            dms.WriteFile(FolderHelper.ServerImagesDirectory + "\Implementation_Library_" & dms.Data("Data", 1) & ".jpg", ms.ToArray())
        End Using
    End Sub

    Private Sub rptJobRoles_Load(sender As Object, e As EventArgs) Handles rptJobRoles.Load

    End Sub

    Private Sub btnEditEmail_Click(sender As Object, e As EventArgs) Handles btnEditEmail.Click
        Dim editEmail As frmImplementationLibraryEditEmail
        editEmail = New frmImplementationLibraryEditEmail(dms.Data("Data", 1))

        editEmail.ShowDialog()

        If Not editEmail.html = "" Then
            ' Field 14 is only ever set to 1 here, and only when the email dialog returns HTML.
            ' Closing the dialog without HTML leaves the earlier value in place.
            dms.Data("Data", 14) = 1
        End If

    End Sub

    Private Async Sub frmDmsImplemenatationLibraryEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Await Populate()

    End Sub

    Private Async Function Populate() As Task

        ' A fresh record is created and only field 1 is filled, so the load program receives just
        ' the key and its reply replaces the whole record.
        dms.CreateRecordOnly("Data")

        dms.Data("Data", 1) = _id

        dms.Record("Data") = Await dms.CallProgAsync("WIN.DMS.LIBRARY.LOAD", dms.Record("Data"))

        Await rptJobRoles.PopulateCallAsync("WIN.DMS.LIBRARY.LOAD.JOB.ROLES", dms.Record("Data"), False)
        Await rptMilestone.PopulateCallAsync("WIN.DMS.LIBRARY.LOAD.MILESTONES", dms.Record("Data"), False)

        ' The image is read from the server only when a file name is stored. A read or decode
        ' failure is ignored, and the picture box keeps whatever it showed before.
        If Not dms.Data("Data", 4) = "" Then
            Try


                Dim FileData As Byte()
                FileData = dms.ReadFile(Navigator.Core.Common.Helpers.FolderHelper.ServerImagesDirectory + "\" + dms.Data("Data", 4))
                Dim img__1 As Image = Image.FromStream(New MemoryStream(FileData))

                PictureEdit1.Image = img__1

            Catch ex As Exception

            End Try
        End If

        ' Runs last so the bound controls show the values just loaded rather than the previous
        ' record.
        dms.RefreshControls()
    End Function

    Private Async Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' The form disappears at once while the save runs, then closes when the save completes.
        Me.Hide()
        Await Save()
        Me.Close()

    End Sub

    Private Async Function Save() As Task

        Await dms.CallProgAsync("WIN.DMS.LIBRARY.SAVE", dms.Record("Data"))


    End Function

    ''' <summary>
    ''' If the user cancels the picker but a picture is already shown, that picture is re-encoded
    ''' and uploaded again. Any loaded format is always saved as JPEG under the .jpg name.
    ''' </summary>
    Private Async Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles btnLoadImage.Click
        PictureEdit1.LoadImage()
        Dim img__1 As Image
        img__1 = PictureEdit1.Image
        If img__1 Is Nothing Then Exit Sub

        Dim ms As MemoryStream = New MemoryStream()
        img__1.Save(ms, ImageFormat.Jpeg)


        Await dms.WriteFileAsync(Navigator.Core.Common.Helpers.FolderHelper.ServerImagesDirectory + "\" + "Implementation_Library_" & dms.Data("Data", 1) & ".jpg", ms.ToArray())
        ' Field 4 is set only after the upload completes, so a failed upload leaves the old name.
        dms.Data("Data", 4) = "Implementation_Library_" & dms.Data("Data", 1) & ".jpg"

    End Sub

    Private Async Sub btnAddJobRole_Click(sender As Object, e As EventArgs) Handles btnAddJobRole.Click
        ' The new role is appended after the current last value, e.g. with 2 roles it goes to
        ' value 3.
        Dim nextCounter As Integer = dms.Dcount("Data", 6) + 1
        Dim jobRole As String = dms.PopupTableSelector("Job Role", "DMS.JOB.ROLE", True, "")
        If jobRole = "" Then Exit Sub
        dms.Data("Data", 6, nextCounter) = jobRole
        Await Save()
        Await Populate()


    End Sub

    Private Async Sub rptJobRoles_RowSelected2(ByVal rowNo As Integer) Handles rptJobRoles.RowSelected2
        ' The repeater row is 0-based and the values are 1-based. Fields 6 and 7 are removed at
        ' the same position to keep them aligned.
        dms.Delete("Data", 6, rowNo + 1, 0)
        dms.Delete("Data", 7, rowNo + 1, 0)

        Await Save()
        Await Populate()

    End Sub

    Private Async Sub btnAddMilestone_Click(sender As Object, e As EventArgs) Handles btnAddMilestone.Click
        Dim milestone As frmDmsImplementationSelectMilestone

        milestone = New frmDmsImplementationSelectMilestone
        milestone.ShowDialog()
        If milestone.Milestone = "" Then Exit Sub


        ' Name and offset share one counter so they stay paired in fields 8 and 10. Field 9 is not
        ' written here but is removed with them on delete.
        Dim nextCounter As Integer = dms.Dcount("Data", 8) + 1
        dms.Data("Data", 8, nextCounter) = milestone.Milestone
        dms.Data("Data", 10, nextCounter) = milestone.Offset

        Await Save()
        Await Populate()
    End Sub

    Private Async Sub rptMilestone_RowSelected2(ByVal rowNo As Integer) Handles rptMilestone.RowSelected2
        dms.Delete("Data", 8, rowNo + 1, 0)
        dms.Delete("Data", 9, rowNo + 1, 0)
        dms.Delete("Data", 10, rowNo + 1, 0)
        Await Save()
        Await Populate()

    End Sub


    ''' <summary>
    ''' Any file type is accepted and stored unconverted. Its extension is kept in the server file
    ''' name and in field 12, e.g. key 17 and "plan.pdf" give
    ''' Implementation_LibrarySecondary_17.pdf.
    ''' </summary>
    Private Async Sub DmsButton1_Click_1(sender As Object, e As EventArgs) Handles DmsButton1.Click

        Dim jpegData As System.IO.MemoryStream = Nothing
        Dim fileExtension As String = ""

        Using openFileDialog As New OpenFileDialog()

            openFileDialog.Title = "Select a file"
            openFileDialog.Filter = "All Files (*.*)|*.*"
            openFileDialog.Multiselect = False

            If openFileDialog.ShowDialog() = DialogResult.OK Then
                Dim filePath As String = openFileDialog.FileName

                fileExtension = IO.Path.GetExtension(filePath)

                Dim fileData As Byte() = System.IO.File.ReadAllBytes(filePath)
                jpegData = New IO.MemoryStream(fileData)

            End If

        End Using

        ' Nothing is set when the dialog is cancelled, so a cancel writes no file and leaves field
        ' 12 unchanged.
        If IsNothing(jpegData) Then Exit Sub

        Await dms.WriteFileAsync(Navigator.Core.Common.Helpers.FolderHelper.ServerImagesDirectory & "\" & "Implementation_LibrarySecondary_" & dms.Data("Data", 1) & fileExtension, jpegData.ToArray())
        dms.Data("Data", 12) = "Implementation_LibrarySecondary_" & dms.Data("Data", 1) & fileExtension

    End Sub

End Class
