' Lets the user pick a standard letter, edit it in its associated desktop application and store
' the edited copy back. Load locks the DOCMAIL and DOCMAILPARAMS records that OpenLetter then
' reads, so Load must run first. The button turns the list choice into a letter number, and
' OpenLetter resolves folder and file name, copies the file to a temporary path and opens it. It
' waits for the editor to exit, then writes the temporary file back to the same location.
Imports DorleVo
Imports Navigator.Core.Common.Helpers

Public Class frmLetterTemplate

    Private Sub FrmLetterTemplate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.createrecord("DOCMAIL", "STANDARD.LETTERS", "DOCMAIL.LETTERS.CATEGORIES." & dmsuser.BranchNo, clsDmsData.ReadAction.Lock)
        dms.createrecord("DOCMAILPARAMS", "PARAMETERS", "DOCMAIL.PARAMS", clsDmsData.ReadAction.Lock)
        ' Preselecting the first entry means the button always passes a letter number of at least
        ' 1.
        template.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' A what of 1, 2 or 3 picks the letter name; any other value leaves sourceLetter empty, so no
    ''' row matches.
    ''' </summary>
    Private Sub OpenLetter(what As Integer)
        Try
            Dim procs As Process() = Process.GetProcessesByName("winword")
            ' Declining to close the running Word processes aborts without opening anything.
            If procs.Length > 0 Then
                If clsDmsData.DmsMsgbox("Navigator detect opened MS Word. Do you want Navigator to close it?", MsgBoxStyle.YesNo, "MS Word is in use") = MsgBoxResult.Yes Then
                    For i As Integer = 0 To procs.Length - 1
                        procs(i).Kill()
                    Next
                Else
                    Return
                End If
            End If
            Dim sourceLetter As String = ""
            Dim field As Integer
            Dim folder As String
            ' The radio button picks both the DOCMAIL field holding the file name and the
            ' parameter giving the folder; the same pair is used for reading and for writing back.
            If PrintingRadio.Checked = True Then
                field = 3
                folder = dms.get_data("DOCMAILPARAMS", 10, 0, 0)
            Else
                field = 2
                folder = dms.get_data("DOCMAILPARAMS", 5, 0, 0)
            End If
            Select Case what
                Case 1
                    sourceLetter = "SERVICE"
                Case 2
                    sourceLetter = "MOT"
                Case 3
                    sourceLetter = "SERVICE/MOT"
            End Select
            Dim filename As String = ""
            ' Every row is scanned and the last match wins; with no match, filename stays empty.
            For I As Integer = 1 To dms.get_Dcount("DOCMAIL", 1, 0)
                If dms.get_data("DOCMAIL", 1, I, 0) = sourceLetter Then
                    filename = dms.get_data("DOCMAIL", field, I, 0)
                End If
            Next
            InfoLabel.Visible = True
            Dim byteContent As Byte() = dms.ReadFile(folder & filename)
            If byteContent Is Nothing Then
                clsDmsData.DmsMsgbox("Can't load letter!!!", MsgBoxStyle.OkOnly, Nothing)
                InfoLabel.Visible = False
                Exit Sub
            End If
            Dim newFile As String = FolderHelper.CombinedPath(FolderHelper.TempFormsDirectory, filename)
            Try
                IO.File.Delete(newFile)
            Catch ex As Exception
                WriteDiagnostics("MIMETOLetter delete fileh - Error: " & ex.Message, Nothing)
            End Try
            Dim stream As IO.FileStream
            stream = IO.File.Create(newFile)
            stream.Write(byteContent, 0, byteContent.Length)
            stream.Close()
            ' WaitForExit blocks the form until the editor closes, so saved edits are on disk
            ' before the read-back.
            Dim WordProc As Process = Process.Start(newFile)
            WordProc.WaitForInputIdle()
            WordProc.WaitForExit()
            Dim newLetter As IO.FileStream = IO.File.Open(newFile, IO.FileMode.Open)
            ' The upper bound is Length - 1, so a 2048-byte file gives b(0 To 2047).
            Dim b(newLetter.Length - 1) As Byte
            newLetter.Read(b, 0, newLetter.Length)
            newLetter.Close()
            ' The file is written back even if the user changed nothing.
            dms.WriteFile(folder & filename, b)
            Threading.Thread.Sleep(1000)
            Try
                IO.File.Delete(newFile)
            Catch ex As Exception
                WriteDiagnostics("MIMETOLetter delete fileh - Error: " & ex.Message, Nothing)
                InfoLabel.Visible = False
            End Try
            InfoLabel.Visible = False
        Catch ex As Exception
            WriteDiagnostics("MIMETOLetter - Error: " & ex.Message, Nothing)
            InfoLabel.Visible = False
            clsDmsData.DmsMsgbox("Can't load or save letter: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub


    Private Sub TestButton_Click(sender As Object, e As EventArgs) Handles TestButton.Click
        ' The list index is zero-based: index 0 gives 1 (SERVICE), 1 gives MOT and 2 gives
        ' SERVICE/MOT.
        Dim What As Integer = template.SelectedIndex + 1
        OpenLetter(What)
    End Sub


End Class
