''' <summary>
''' Dialog that, on load, fills the job list from a call keyed by the user's branch and today's
''' date, then closes with OK and JobNumber set when a row is picked, or with Cancel.
''' </summary>
Public Class FrmSelectVhcJobs

    Public Property JobNumber As String

    Private Sub BtnVhcCancel_Click(sender As Object, e As EventArgs) Handles BtnVhcCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub RptVhcJobs_RowSelected(rowNo As Integer) Handles RptVhcJobs.RowSelected
        ' Column 0 of the picked row becomes JobNumber, which stays unset after Cancel.
        JobNumber = RptVhcJobs.Item(rowNo, 0)
        Me.DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Async Sub FrmSelectVhcJobs_Load(sender As Object, e As EventArgs) Handles Me.Load
        Await PopulateVhcJobs()
    End Sub

    Private Async Function PopulateVhcJobs() As Task
        dms.CreateRecordOnly("listJobsParams")
        ' Field 1 holds the branch and field 2 the date.
        dms.data("listJobsParams", 1, 0, 0) = CStr(dmsuser.BranchNo)
        dms.data("listJobsParams", 2, 0, 0) = CStr(DorleVo.clsDmsData.Date())
        Await RptVhcJobs.PopulateCallAsync("WIN.WORKS.LIST.VHC.JOBS", dms.record("listJobsParams"), False)
    End Function

End Class
