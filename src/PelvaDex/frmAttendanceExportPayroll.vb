''' <summary>
''' Runs the payroll export report call with the "Report" record when the report button is clicked;
''' any exception from that call is written to diagnostics instead of propagating.
''' </summary>
Public Class frmAttendanceExportPayroll
    Private Sub frmAttendanceExportPayroll_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnReport_Click(sender As System.Object, e As System.EventArgs) Handles btnReport.Click
        Try
            DmsReport.PopulateCallAsync("WIN.ATTENDANCE.PAYROLL.EXPORT", dms.record("Report"), False)
        Catch ex As Exception
            WriteDiagnostics("frmAttendanceExportPayroll_btnReport_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub
End Class
