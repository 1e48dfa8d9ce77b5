' Lists the job codes for the page whose key is in field 1 of the "JobPage" record, and reloads
' the rptJobs list whenever that record changes. Selecting a row opens frmJobSetup for that job
' code. Create takes the next number from "JOB.TEXT" and adds it to the page's "JOB.GROUPS" list
' record only if the dialog returns OK. Clicking a row stores its code in _SelectedJob and enables
' delete and move, which send branch, page key and code in a "tmp" record to a named program. Each
' change ends with Populate, and errors go to WriteDiagnostics rather than to the user.
Imports DorleVo

Public Class frmJobCodeSetup
    ''' <summary>
    ''' Holds the column 0 code of the last clicked row; delete and move act on this value.
    ''' </summary>
    Private _SelectedJob As String
    Private Sub frmJobCodeSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The handler takes no arguments, so Populate reads the page key straight from the current
    ''' "JobPage" record.
    ''' </summary>
    Private Sub txtJobPage_DmsChanged() Handles txtJobPage.DmsChanged
        Try
            Populate()

        Catch ex As Exception
            WriteDiagnostics("frmJobCodeSetup.vb_txtJobPage_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the user's branch in field 3 and "1" in field 5 of the JobPage record. It then passes
    ''' the whole record to WIN.WORKS.JOB.CODE.GET to fill rptJobs.
    ''' </summary>
    Private Sub Populate()
        Try
            dms.Data("JobPage", 3) = dmsuser.BranchNo
            dms.Data("JobPage", 5) = "1"
            rptJobs.PopulateCallAsync("WIN.WORKS.JOB.CODE.GET", dms.Record("JobPage"))
        Catch ex As Exception
            WriteDiagnostics("frmJobCodeSetup.vb_Populate - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptJobs_RowSelected(RowNo As Integer) Handles rptJobs.RowSelected
        Try
            ' ShowDialog is modal, so Populate runs only after the editor closes and can pick up
            ' its changes.
            Dim job As New frmJobSetup(dms.Data("JobPage", 1), rptJobs.Item(RowNo, 0))
            job.ShowDialog()
            Populate()
            Try
                job.Dispose() : job = Nothing
            Catch
            End Try
        Catch ex As Exception
            WriteDiagnostics("frmJobCodeSetup.vb_rptJobs_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreate_Click(sender As System.Object, e As System.EventArgs) Handles btnCreate.Click
        Try
            Dim newjob As String
            newjob = dms.GetNextNumber("JOB.TEXT")
            Dim job As New frmJobSetup(dms.Data("JobPage", 1), newjob)
            ' The result is kept before the dialog is disposed, because the list record is written
            ' only on OK; a cancelled dialog still leads to a reload.
            Dim saved As Boolean = job.ShowDialog() = DialogResult.OK
            Try
                job.Dispose() : job = Nothing
            Catch
            End Try
            ' Once the job is saved, the page's list record is created and the new job number written
            ' into field 1, so it shows in the jobs list after Populate.
            If saved Then
                dms.CreateRecord("JobPageList", "JOB.GROUPS", dms.Data("JobPage", 1))
                dms.Data("JobPageList", 1, -1) = newjob
                dms.WriteRecord("JobPageList")
            End If
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmJobCodeSetup.vb_btnCreate_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub rptJobs_RowClicked(rowno As Integer) Handles rptJobs.RowClicked
        Try
            ' Column 0 holds the job code, the same key passed to frmJobSetup on row selection.
            _SelectedJob = rptJobs.Item(rowno, 0)
            btnDelete.Enabled = True
            btnMoveDown.Enabled = True
            btnMoveUp.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmJobCodeSetup.vb_rptJobs_RowClicked - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' Field 1 is the branch, field 2 the page key and field 3 the selected code; the move
            ' handlers use the same layout.
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1) = dmsuser.BranchNo
            dms.Data("tmp", 2) = dms.Data("JobPage", 1)
            dms.Data("tmp", 3) = _SelectedJob
            dms.CallProg("WIN.WORKS.DELETE.JOB.CODE", dms.Record("tmp"))
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmJobCodeSetup.vb_btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnMoveUp_Click(sender As Object, e As EventArgs) Handles btnMoveUp.Click
        Try
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1) = dmsuser.BranchNo
            dms.Data("tmp", 2) = dms.Data("JobPage", 1)
            dms.Data("tmp", 3) = _SelectedJob
            ' "UP" in field 4 tells WIN.WORKS.MOVE.JOB.CODE the direction; Populate then shows the
            ' new order.
            dms.Data("tmp", 4) = "UP"
            dms.CallProg("WIN.WORKS.MOVE.JOB.CODE", dms.Record("tmp"))
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmJobCodeSetup.vb_btnMoveUp_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnMoveDown_Click(sender As Object, e As EventArgs) Handles btnMoveDown.Click
        Try
            dms.CreateRecordOnly("tmp")
            dms.Data("tmp", 1) = dmsuser.BranchNo
            dms.Data("tmp", 2) = dms.Data("JobPage", 1)
            dms.Data("tmp", 3) = _SelectedJob
            ' Same call as move up except the direction is "DOWN".
            dms.Data("tmp", 4) = "DOWN"
            dms.CallProg("WIN.WORKS.MOVE.JOB.CODE", dms.Record("tmp"))
            Populate()
        Catch ex As Exception
            WriteDiagnostics("frmJobCodeSetup.vb_btnMoveDown_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
