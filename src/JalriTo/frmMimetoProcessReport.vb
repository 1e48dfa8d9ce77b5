''' <summary>
''' Fills a report from a server call filtered by branch, and exports it to CSV. Populating sets the
''' branch filter first and enables export only after the call succeeds. Errors in either action are
''' logged, not raised.
''' </summary>
Public Class frmMimetoProcessReport
    Private Sub dmsBtnReport_Click(sender As Object, e As EventArgs) Handles dmsBtnReport.Click
        PopulateReport()
    End Sub
    Private Sub dmsBtnExport_Click(sender As Object, e As EventArgs) Handles dmsBtnExport.Click
        ExportReport()
    End Sub

    Private Sub ExportReport()
        Try
            DmsReport1.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics($"Error exporting report: {ex.Message}", Nothing)
        End Try
    End Sub

    Private Async Sub PopulateReport()
        Try

            If chkAllBranches.Checked Then
                ' Field 2 of the selection parameters holds the branch filter: the literal ALL
                ' when the checkbox is ticked, otherwise the user's branch number.
                dms.data("selectionparams", 2, 0, 0) = "ALL"
            Else
                dms.data("selectionparams", 2, 0, 0) = CStr(dmsuser.BranchNo)
            End If
            Await DmsReport1.PopulateCallAsync("WIN.MIMETO.PROCESS.REPORT", dms.record("selectionparams"), False)
            dmsBtnExport.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("Error populateing report: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
