Imports System.IO

Partial Public Class WordMerge

    ''' <summary>
    ''' Copies the current row's letter (attribute 15) from the server letters folder (LETTERSPATH
    ''' attribute 1, as EditLetter uses it) into the temp forms folder and opens it in Word, where it
    ''' becomes the ActiveDocument that populateletter and printdoc work on. True means an error, in
    ''' the same sense as the other helpers here.
    ''' </summary>
    Private Function openletter() As Boolean
        Diagnostics("Enter WordMerge.openletter()")
        Try
            Dim LocalDir As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempFormsDirectory, Path.GetFileName(lettername))
            Dim filedata() As Byte = dms.ReadFile(dms.data("LETTERSPATH") & "\" & lettername)
            File.WriteAllBytes(LocalDir, filedata)
            objWord.Documents.Open(LocalDir)
            Return False
        Catch ex As Exception
            Diagnostics("Error in openletter(): " & ex.Message)
            Return True
        End Try
    End Function

End Class
