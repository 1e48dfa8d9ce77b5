' Handles filter and selection events on the workshop reception form, and most of them finish by
' calling PopulateTableAsync(False) to refresh the job table. The category filter keeps its chosen
' work type in dms.data("JobWorkType", 1), where an empty value means no filter, and
' btnCategoryFilter.Down and lblCategory follow that value. VHC jobs are fetched from a server
' program, built into VhcReportItem objects, sorted and stored in _allVhcJobs before
' ApplyVhcSearch runs. Double-clicking a follow-up removes it on the server, reloads the
' follow-ups and shows that job's progress.
Imports System.Threading.Tasks
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports System.Windows.Forms
Imports DevExpress.Data
Imports System.ComponentModel

Partial Public Class frmWorkshopReception
    Inherits TalvoTia.frmDmsBase

    Private Async Sub FiltersChanged(sender As Object, e As EventArgs) Handles chkMyJobsOnly.CheckedChanged, chkFilterToday.CheckedChanged, chkFilterPartsOnly.CheckedChanged, chkControllerView.CheckedChanged
        Await PopulateTableAsync(False)
    End Sub
    Private Async Function PopulateVhcJobs() As Task


        dms.CreateRecordOnly("vhcJobs")
        dms.record("vhcJobs") = Await dms.CallProgAsync("WIN.WORKS.VIEW.VHC.JOBS.BY.STATUS", dms.record("Data"))
        Dim allVhcJobs As New List(Of VhcReportItem)
        Dim recordCount As Int32 = dms.Dcount("vhcJobs")

        ' Rows before 3 are skipped, and if Dcount is below 3 the loop never runs and _allVhcJobs
        ' ends up empty.
        For i As Integer = 3 To recordCount
            ' Enum.Parse throws when field 6 matches no VhcStatus member, and that ends the whole
            ' load.
            Dim status As VhcStatus = [Enum].Parse(GetType(VhcStatus), dms.data("vhcJobs", i, 6))
            allVhcJobs.Add(New VhcReportItem With
                       {
                           .JobNumber = dms.data("vhcJobs", i, 1),
                           .CustomerName = dms.data("vhcJobs", i, 2),
                           .RegNo = dms.data("vhcJobs", i, 3),
                           .Model = dms.data("vhcJobs", i, 4),
                           .AppointmentDate = dms.data("vhcJobs", i, 5),
                           .Status = status,
                           .VhcColourStatus = dms.data("vhcJobs", i, 7)
                       })
        Next
        ' _allVhcJobs is replaced, newest appointment first, before ApplyVhcSearch runs on it.
        _allVhcJobs = allVhcJobs.OrderByDescending(Function(j) j.AppointmentDate).ToList
        ApplyVhcSearch()
    End Function

    Private Async Sub gridViewFollowUps_DoubleClick(sender As Object, e As EventArgs) Handles gridViewFollowUps.DoubleClick
        Try
            Dim pt As DXMouseEventArgs = TryCast(e, DXMouseEventArgs)
            Dim view As Views.Grid.GridView
            view = TryCast(sender, Views.Grid.GridView)
            Dim info As Views.Grid.ViewInfo.GridHitInfo
            info = view.CalcHitInfo(pt.Location)
            ' Clicks on headers or empty grid space do nothing.
            If Not info.InRow AndAlso Not info.InRowCell Then Exit Sub
            Dim jobNumber As String = view.GetDataRow(info.RowHandle)("JobNo").ToString
            Dim taskNum As String = view.GetDataRow(info.RowHandle)("taskNo").ToString
            ' Fields 1 and 2 of "param" pass the job and task numbers to the removal program.
            dms.data("param", 1) = jobNumber
            dms.data("param", 2) = taskNum
            Await dms.CallProgAsync("WIN.WORKS.REMOVE.FOLLOWUP", dms.record("param"))
            Await PopulateControlFollowUps()
            JobCard.DisplayJobProgress(jobNumber)
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Follow Ups")
        End Try
    End Sub

    Private Async Sub btnCategoryFilter_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnCategoryFilter.ItemClick
        ' The button works as a toggle: an empty value opens the selector, and any other value
        ' clears the filter.
        If dms.data("JobWorkType", 1) = "" Then
            dms.data("JobWorkType", 1) = dms.PopupTableSelector("Category", "WORK.TYPE.LIST", False, "", "PARAMETERS")
            dms.createrecord("WorkTypes", "PARAMETERS", "WORK.TYPE.LIST", DorleVo.clsDmsData.ReadAction.ReadOrBlank)
            If dms.data("JobWorkType", 1) <> "" Then
                ' The selector's result is used as a position in WORK.TYPE.LIST, so picking entry
                ' 2 stores the name of the second work type.
                dms.data("JobWorkType", 1) = dms.data("WorkTypes", 1, dms.datanumeric("JobWorkType", 1))
                lblCategory.Text = dms.data("JobWorkType", 1)
                btnCategoryFilter.Down = True
            End If
        Else
            dms.data("JobWorkType", 1) = ""
            lblCategory.Text = ""
            btnCategoryFilter.Down = False
        End If
        ' The table refreshes in both branches, even when the selector returned nothing.
        Await PopulateTableAsync(False)
    End Sub

    Private Async Sub lblCategory_Click(sender As Object, e As EventArgs) Handles lblCategory.Click
        ' With no category set there is nothing to clear, so the refresh is skipped.
        If dms.data("JobWorkType", 1) = "" Then Exit Sub
        dms.data("JobWorkType", 1) = ""
        lblCategory.Text = ""
        btnCategoryFilter.Down = False
        Await PopulateTableAsync(False)
    End Sub
End Class
