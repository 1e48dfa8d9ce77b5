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
            Dim filedata() As Byte = dms.ReadFile(dms.data("LETTERSPATH", 1) & "\" & lettername)
            File.WriteAllBytes(LocalDir, filedata)
            objWord.Documents.Open(LocalDir)
            Return False
        Catch ex As Exception
            Diagnostics("Error in openletter(): " & ex.Message)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Asks for the new letter's name (".doc" is added when it has no extension), creates a
    ''' blank Word document under that name in the server letters folder (LETTERSPATH attribute
    ''' 1), the way frmChooseLetterFile creates a MailaDoc letter, and opens it for editing.
    ''' Returns the new name, or "" when no name was given or the letter could not be created.
    ''' </summary>
    Public Function CreateLetter(ByVal filename As String) As String
        Dim newName As String = dms.InputBox("Letter Name", "New Letter Name", filename)
        If String.IsNullOrEmpty(newName) Then Return ""
        If Path.GetExtension(newName) = "" Then newName &= ".doc"
        Dim LocalDir As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempFormsDirectory, newName)
        Try
            Dim newWord As New Microsoft.Office.Interop.Word.Application()
            newWord.Visible = False
            Dim WrdDoc As Microsoft.Office.Interop.Word.Document = newWord.Documents.Add()
            WrdDoc.SaveAs(LocalDir, Microsoft.Office.Interop.Word.WdSaveFormat.wdFormatDocument)
            WrdDoc.Close(False)
            newWord.Quit(False)
            dms.WriteFile(dms.data("LETTERSPATH", 1) & "\" & newName, File.ReadAllBytes(LocalDir))
            File.Delete(LocalDir)
        Catch ex As Exception
            Diagnostics("Error in CreateLetter(): " & ex.Message)
            clsDmsData.DmsMsgbox("Error 3: Letter not created")
            Return ""
        End Try
        Dim edited As String = EditLetter(newName)
        Return If(edited, "")
    End Function

    ''' <summary>
    ''' Lets the user pick a letter from the server letters folder (frmChooseLetterFile) and
    ''' returns its file name. defaultFileName is the answer when nothing is picked and the name
    ''' offered for a new letter. The Click-To-Mail template names given are listed after the
    ''' letters as "$CTM$|&lt;template file name&gt;", which is returned as it stands when picked.
    ''' </summary>
    Public Function ChooseLetterFileOnServer(Optional ByVal defaultFileName As String = "", Optional ByVal docMailTemplates As Collection = Nothing) As String
        Using f As New frmChooseLetterFile
            f.LetterType = frmChooseLetterFile.LetterTypes.Letter
            f.LetterName = defaultFileName
            If docMailTemplates IsNot Nothing Then
                ' Runs after the form's own Load has listed the letters.
                AddHandler f.Load, Sub()
                                       For Each t As String In docMailTemplates
                                           f.tableLetters.AddRow(New String() {"$CTM$|" & Path.GetFileName(t)}, False, False)
                                       Next
                                   End Sub
            End If
            f.ShowDialog()
            Return f.LetterName
        End Using
    End Function

End Class
