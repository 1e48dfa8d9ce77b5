' Exports a Nissan CSI after-sales extract for the user's branch to a CSV file. On load, the
' per-branch parameter record "Report" gets a date range that continues from the last export.
' Extract saves that record and passes it to the server program WIN.NISSAN.EXTRACT.CSI. It then
' writes each returned value as one CSV line and opens the file.
Imports System.Text
Imports DorleVo
Imports TalvoTia
Imports Navigator.Core.Common.Helpers
Imports frmDmsBase = TalvoTia.frmDmsBase
Public Class frmNissanExportCsi
    Inherits frmDmsBase
    Private Sub frmNissanExportCsi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.createrecord("Report", "PARAMETERS", "NISSAN.CSI.EXPORT." & frmDmsBase.dmsuser.BranchNo, clsDmsData.ReadAction.Create)
            ' Start moves to the day after the stored end, and the end becomes the day before
            ' clsDmsData.Date(); e.g. stored end 100 and Date() 150 give a range of 101 to 149.
            dms.datanumeric("Report", 3, 0, 0) = dms.datanumeric("Report", 4, 0, 0) + 1
            dms.datanumeric("Report", 4, 0, 0) = clsDmsData.Date() - 1
        Catch ex As Exception
            WriteDiagnostics("frmNissanExportCsi_frmNissanExportCsi_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmNissanExportCsi_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnExtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtract.Click
        Dim outfile As System.IO.FileStream = Nothing
        Try
            Dim c As Integer = 0
            ' The record is saved before field 2 is set, so the branch reaches the extract call
            ' but not the saved record.
            dms.WriteRecord("Report")
            dms.data("Report", 2, 0, 0) = frmDmsBase.dmsuser.BranchNo
            dms.PleaseWait("Creating Report")
            dms.CreateRecordOnly("tmp")
            dms.record("tmp") = dms.CallProg("WIN.NISSAN.EXTRACT.CSI", dms.record("Report"))
            Dim csvFileName = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "\Csi_AfterSales_" _
                              & dms.data("Report", 1, 0, 0) & ".csv")
            Try
                ' CreateNew throws if the file exists, so any old file is removed first; a failed
                ' delete surfaces there instead.
                IO.File.Delete(csvFileName)
            Catch
            End Try
            Dim AsciiEncoding As ASCIIEncoding = New ASCIIEncoding
            outfile = System.IO.File.Open(csvFileName, System.IO.FileMode.CreateNew)
            Dim cnt As Integer = dms.Dcount("tmp", 0, 0)
            Dim out() As Byte
            Dim FileData As String = String.Empty
            For c = 1 To cnt
                ' Every value, the last included, ends with CRLF; a count of zero writes an empty
                ' file.
                FileData = FileData & dms.data("tmp", c, 0, 0) & ControlChars.CrLf
            Next
            ' ASCII encoding replaces any non-ASCII character with '?'.
            out = AsciiEncoding.GetBytes(FileData)
            outfile.Write(out, 0, out.Length)
            outfile.Close()
            ' Cleared so the outer Catch does not close the stream a second time.
            outfile = Nothing
            Try
                Dim start As System.Diagnostics.Process = Process.Start(csvFileName)
            Catch
                'just stay quiet ... some error with running this file
            End Try
        Catch ex As Exception
            If outfile IsNot Nothing Then outfile.Close()
            WriteDiagnostics("frmNissanExportCsi_btnExtract_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
