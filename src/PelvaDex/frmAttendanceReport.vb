''' <summary>
''' Runs an attendance report for one branch and week, and opens the clock card behind any row the
''' user picks. On load, field 1 of a "Report" record is set to the user's branch and field 2 to a
''' date seven days back. The Manager flag is set from the user's staff record at the same time.
''' Populate sends that record to the report control and shows the report tab. Printing and row
''' drill-downs reuse field 2, and closing a clock card runs Populate again.
''' </summary>
Public Class frmAttendanceReport
    Private Manager As Boolean

    Private Sub frmAttendanceReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("Report")
        dms.data("Report", 1, 0, 0) = dmsuser.BranchNo
        ' Defaults to seven days before the value from Date(); the print heading shows this as the
        ' week commencing date.
        dms.data("Report", 2, 0, 0) = DorleVo.clsDmsData.[Date]() - 7
        'Set Manager function
        dms.createrecord("Staff", "STAFF", dmsuser.StaffNo, DorleVo.clsDmsData.ReadAction.Read)
        ' Manager is true only when locate finds "1001" at field 54 of the user's staff record.
        If dms.locate("Staff", "1001", 54, 0) Then Manager = True Else Manager = False
    End Sub
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Me.Close()
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Populate()
    End Sub
    Private Sub Populate()
        ' Sends the whole Report record, so each run uses the current branch and date in fields 1
        ' and 2.
        DmsReport1.PopulateCallAsync("WIN.ATTENDANCE.REPORT", dms.record("Report"), False)
        TabControl1.SelectedTabPage = tabReport
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        Try
            DmsReport1.Heading = "Attendance Report for Week Commencing " & dms.dataDate("Report", 2, 0, 0)
            DmsReport1.Print("")
        Catch ex As Exception
            WriteDiagnostics("frmAttendanceReport_mnuPrint_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub mnuExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExport.Click
        DmsReport1.ExportCsv()
    End Sub

    Private Sub tabSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabSelection.Click

    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Column 0 of the picked row and the start date in field 2 go to the clock card, and
            ' Manager is passed for both flag arguments.
            Dim frm As New frmClockCard(DmsReport1(RowNo, 0), dms.data("Report", 2, 0, 0), Manager, Manager)
            frm.ShowDialog()
            frm.Dispose()
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()
            ' Runs the report again once the dialog closes, so the rows show any changes made on
            ' the clock card.
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmAttendanceReport_DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
