' Shows the failed, queued and cleared LMS log reports, loading all three together when the form
' first appears and again on refresh. Each replay button collects the ticked rows of one report,
' sends their message ids and queue type to a replay routine, then reloads every report. Load and
' replay errors are only written to diagnostics.
Imports PrideRel
Imports Navigator.Core.Common

Public Class frmLmsLogs
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Async Sub, so any failure must be caught here because no caller can await it.
    ''' </summary>
    Protected Overrides Async Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        Try
            Await PopulateAsync()
        Catch ex As Exception
            WriteDiagnostics("Error loading lms logs: " & ex.Message, Nothing)
        End Try
    End Sub

#Region "Data Loading"

    Private Async Function PopulateAsync() As Task
        ' The three loads run at once, and each recreates the shared "null" record on dms before
        ' reading it; with ConfigureAwait(False), code after the await may resume off the UI
        ' thread.
        Await Task.WhenAll({
            GetFailedLogsAsync,
            GetQueuedLogsAsync,
            GetClearedLogsAsync
            }).ConfigureAwait(False)
    End Function

    Private Async Function GetFailedLogsAsync() As Task
        dms.CreateRecordOnly("null")
        Await dmsReportFailed.
            PopulateCallAsync(RoutineCatalog.GetLmsFailedLogs(), dms.record("null"), False)
    End Function

    Private Async Function GetQueuedLogsAsync() As Task
        dms.CreateRecordOnly("null")
        Await dmsReportQueued.
            PopulateCallAsync(RoutineCatalog.GetLmsQueuedLogs(), dms.record("null"), False)
    End Function

    Private Async Function GetClearedLogsAsync() As Task
        dms.CreateRecordOnly("null")
        Await dmsReportCleared.
            PopulateCallAsync(RoutineCatalog.GetLmsClearedLogs(), dms.record("null"), False)
    End Function

    Private Async Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            Await PopulateAsync
        Catch ex As Exception
            WriteDiagnostics("Error loading lms logs: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Bound to btnReplayFailed despite the handler's name.
    ''' </summary>
    Private Async Sub btnReplay_Click(sender As Object, e As EventArgs) Handles btnReplayFailed.Click
        Try
            Await ReplayLeadsAsync(dmsReportFailed, QueueType.Failed)
        Catch ex As Exception
            WriteDiagnostics("Error replaying lms leads: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Function ReplayLeadsAsync(report As DorleVo.DmsReport, queueType As QueueType) As Task
        dms.CreateRecordOnly(LmsRecordName.LeadsToReplay)
        ' Value 1 holds the queue type's numeric value as text.
        dms.data(LmsRecordName.LeadsToReplay, 1, 0, 0) = CStr(queueType)
        ' Message ids go to value n + 1, so unticked rows leave gaps: ticking rows 0 and 2 fills
        ' values 1 and 3 and leaves 2 empty.
        For n = 0 To report.DataRowCount - 1
            ' Only an exact "True" counts as ticked.
            If report.Item(n, "Replay?") = "True" Then
                dms.data(LmsRecordName.LeadsToReplay, 2, n + 1, 0) = report.Item(n, "Message Id")
            End If
        Next
        Await dms.CallProgAsync(RoutineCatalog.LmsReplayLeads, dms.record(LmsRecordName.LeadsToReplay))
        ' Reloads all three reports, not just the replayed one, since replayed leads may move
        ' between queues.
        Await PopulateAsync
    End Function

    Private Async Sub btnReplayCleared_Click(sender As Object, e As EventArgs) Handles btnReplayCleared.Click
        Try
            Await ReplayLeadsAsync(dmsReportCleared, QueueType.Cleared)
        Catch ex As Exception
            WriteDiagnostics("Error replaying lms leads: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub btnReplayQueued_Click(sender As Object, e As EventArgs) Handles btnReplayQueued.Click
        Try
            Await ReplayLeadsAsync(dmsReportQueued, QueueType.Queued)
        Catch ex As Exception
            WriteDiagnostics("Error replaying lms leads: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

End Class
