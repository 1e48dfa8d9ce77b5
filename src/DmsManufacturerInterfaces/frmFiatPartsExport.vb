''' <summary>
''' Exports the branch's Fiat parts list to a text file and emails it. On load, the form opens a
''' parameters record in "Data", keyed by the branch number, so the form can fill it in before Run
''' is pressed. Run saves that record and passes it to the host program WIN.EXPORT.FIAT.PART.LIST,
''' which fills "tmp". Each value in "tmp" is then written as an ASCII line to DealerParts.txt in
''' the temp documents folder. The file is emailed using fields 2 to 4 of "Data", and errors are
''' logged through WriteDiagnostics rather than shown.
''' </summary>
Public Class frmFiatPartsExport
    Private Sub frmFiatPartsExport_Load(sender As Object, e As EventArgs) Handles Me.Load
        dms.createrecord("Data", "PARAMETERS", "FIAT.PARTS.EXPORT." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.CreateNewRecord)
    End Sub

    Private Sub btnRun_Click(sender As Object, e As EventArgs) Handles btnRun.Click
        dms.PleaseWait("Creating Report")
        Try
            ' Field 5 is set only after this save, so the branch number goes to the program in the
            ' in-memory record.
            dms.WriteRecord("Data")
            dms.CreateRecordOnly("tmp")
            dms.data("Data", 5, 0, 0) = dmsuser.BranchNo
            dms.record("tmp") = dms.CallProg("WIN.EXPORT.FIAT.PART.LIST", dms.record("data"))
            Dim File As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, "DealerParts.txt")
            ' Delete Parts Price File - if it exists
            If System.IO.File.Exists(File) Then
                System.IO.File.Delete(File)
            End If
            Dim ByteEncoder As New System.Text.ASCIIEncoding
            Dim fileCreated As Boolean = False
            ' Create file to save data to
            Dim fsFile As System.IO.FileStream = System.IO.File.Open(File, System.IO.FileMode.CreateNew)
            Try
                Dim iCount As Integer = dms.Dcount("tmp", 0, 0)
                Dim byteContent() As Byte
                Dim strContent As String = String.Empty
                ' Values 1 to Dcount each become one CRLF-ended line, so three values give three
                ' lines; ASCII encoding turns any non-ASCII character into "?".
                For i As Integer = 1 To iCount
                    strContent &= dms.data("tmp", i, 0, 0) & vbCrLf
                Next
                byteContent = ByteEncoder.GetBytes(strContent)
                fsFile.Write(byteContent, 0, byteContent.Length)
                ' Close the stream
                fsFile.Close()
                fsFile = Nothing
                ' Determine if we actually created something
                If byteContent.Length > 0 Then
                    fileCreated = System.IO.File.Exists(File)
                Else
                    ' Delete it, since we no longer need it
                    If System.IO.File.Exists(File) Then
                        System.IO.File.Delete(File)
                    End If
                    fileCreated = False
                End If
            Catch ex As Exception
                If fsFile IsNot Nothing Then fsFile.Close()
                WriteDiagnostics("Error writing file to local directory: " & ex.Message, Nothing)
                fileCreated = False
            End Try
            ' If success then send out file to others
            If fileCreated Then
                Dim Email As New EvlaTo.frmEmail
                Try
                    ' Add fields to email from dms.data
                    Email.AddTo(dms.data("Data", 2, 0, 0), dms.data("Data", 2, 0, 0))
                    Email.AddSubject(dms.data("Data", 3, 0, 0))
                    Email.AddBody(dms.data("Data", 4, 0, 0))
                    Email.AddFileAttachment(File)
                    Email.SendEmail()
                Catch ex As Exception
                    WriteDiagnostics("Error sending email: " & ex.Message, Nothing)
                End Try
                ' Errors from disposing the email form are ignored so the form still closes.
                Try
                    Email.Dispose()
                Catch ex As Exception
                Finally
                    Email = Nothing
                End Try
                ' Clean up the progress bar
                dms.PleaseWaitClear()
                Me.Close()
            End If
            ' Clean up the progress bar
            dms.PleaseWaitClear()
        Catch ex As Exception
            ' Failures from the host call, the file delete or the file open land here and close
            ' the form.
            WriteDiagnostics("Error emailing report output: " & ex.Message, Nothing)
            dms.PleaseWaitClear()
            Me.Close()
        End Try
    End Sub
End Class
