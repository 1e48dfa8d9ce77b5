' Runs the test-drive log report for the type chosen in rdgType and, when a report row is
' selected, retrieves the enquiry keyed by that row's column 3 value; both handlers write any
' exception to diagnostics instead of raising it.
Imports DevExpress.XtraEditors
Imports DorleVo
Imports JalriTo

Public Class frmSalesTestDriveLog

    Private Sub rptTestDriveLog_RowSelected(RowNo As Integer) Handles rptTestDriveLog.RowSelected
        Try
            Dim strRegNo As String = rptTestDriveLog(RowNo, 3)
            Dim objEnquiry As New JalriTo.Enquiry
            dms.PleaseWaitClear()
            objEnquiry.RetrieveEnquiry(strRegNo)
        Catch oException As Exception
            WriteDiagnostics("frmSalesTestDriveLog_rptTestDriveLog_RowSelected - Error: " & oException.Message, Nothing)
        End Try
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            ' The selected option's index goes into field 3 of the "Report" record before the
            ' call, so the report request carries the chosen type.
            dms.data("Report", 3, 0, 0) = CStr(rdgType.SelectedIndex)
            rptTestDriveLog.PopulateCallAsync("WIN.SALES.TEST.DRIVE.LOG", dms.record("Report"), False)
        Catch oException As Exception
            WriteDiagnostics("frmSalesTestDriveLog_btnReport_Click - Error: " & oException.Message, Nothing)
        End Try
    End Sub
End Class
