' Checks that a scanning form saves a scanned page through a fake repository, which supplies a
' fresh temp folder and records the arguments of its last save. The form has to scan before it can
' save. Afterwards the test checks the recorded values and the image file written under the
' folder, then deletes that folder.
Imports System.IO
Imports Navigator.Plugins.ScanningUtil
Imports Xunit

Public Class ScanningUtilTests
    ''' <summary>
    ''' Each instance gets its own GUID-named temp folder, so test runs don't share files.
    ''' </summary>
    Private Class Repository
        Implements IScanningFileRepository
        Public Folder As String = Path.Combine(Path.GetTempPath(), "scan-" & Guid.NewGuid().ToString("N"))
        Public SavedPath, SavedComment As String
        Public SavedAut As Boolean

        Public Function SaveFile(path As String, comment As String, aut As Boolean) As Boolean Implements IScanningFileRepository.SaveFile
            SavedPath = path : SavedComment = comment : SavedAut = aut
            Return True
        End Function

        Public Function GetPath() As String Implements IScanningFileRepository.GetPath
            Return Folder
        End Function
    End Class

    <Fact>
    Public Sub SavesAScannedDocumentAgainstTheJobCard()
        Dim repo As New Repository
        Using form As New ScanningForm(repo)
            form.ComponentCall = True
            form.IdOfRec = "12345"
            form.TypeOfRec = 4
            ' With nothing scanned yet, SaveScan returns False.
            Assert.False(form.SaveScan())
            Assert.True(form.Scan())
            Assert.True(form.SaveScan())
        End Using
        Try
            Assert.True(repo.SavedAut)
            ' The comment starts with the id set in IdOfRec, and the saved path is that comment
            ' joined to the folder, so the comment also acts as the file name.
            Assert.StartsWith("JOB_12345_", repo.SavedComment)
            Assert.Equal(Path.Combine(repo.Folder, repo.SavedComment), repo.SavedPath)
            Using page = System.Drawing.Image.FromFile(repo.SavedPath)
                Assert.Equal(827, page.Width)
            End Using
        Finally
            ' Recursive delete in Finally removes the saved page even when an assertion above
            ' fails.
            Directory.Delete(repo.Folder, True)
        End Try
    End Sub
End Class
