''' <summary>
''' Lists cancelled jobs in a grid: the constructor registers the "Report" record with Dms, the
''' report button passes that record to the cancelled-jobs call, and selecting a row shows that
''' job's progress.
''' </summary>
Public Class FrmWorksCancelledJobs

    Public Sub New()

        Call InitializeComponent()

        Call Dms.CreateRecordOnly("Report")

    End Sub


    Private Sub BtnReport_Click(sender As System.Object, e As System.EventArgs) Handles BtnReport.Click

        Call PopulateReport()

    End Sub

    Private Sub RptCacelledJobs_RowSelected(rowNo As Integer) Handles RptCacelledJobs.RowSelected

        If rowNo >= 0 Then
            ' Negative row numbers are skipped; the job key joins columns 0 and 1 with a dot, e.g.
            ' "A" and "7" give "A.7".
            Call JobCard.DisplayJobProgress(RptCacelledJobs(rowNo, 0) & "." & RptCacelledJobs(rowNo, 1), Me)
        End If

    End Sub

    Private Async Sub PopulateReport()

        Await RptCacelledJobs.PopulateCallAsync("WIN.WORKS.LIST.CANCELLED.JOBS", Dms.Record("Report"), False)

    End Sub

End Class
