' Lets the user choose a job code and a date range, then shows a report of invoices for that code
' and opens an invoice from a clicked report row. Changing txtJobPage reloads the job list.
' Clicking a job row sets JobCode and JobText, which btnReport_Click needs before it will build
' the "tmp" request record and fill the report. Print and export then work on whatever the report
' holds.
Imports TalvoTia
Public Class frmUsageReport
    Inherits frmDmsBase

    ''' <summary>
    ''' Holds Nothing until a job row is clicked, and in VB Nothing = "" is True, so the report
    ''' button refuses to run before a selection.
    ''' </summary>
    Private JobCode As String
    Private JobText As String

    Private Sub frmUsageReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub tabSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabSelection.Click

    End Sub

    Private Sub txtJobPage_DmsChanged() Handles txtJobPage.DmsChanged
        Call Populate()
    End Sub

    Private Sub Populate()

        Try
            ' The "JobPage" record's fields 3 and 5 are set here, and the whole record is then
            ' sent as the request for the job list.
            dms.data("JobPage", 3, 0, 0) = dmsuser.BranchNo
            dms.data("JobPage", 5, 0, 0) = "1"
            Me.rptJobs.PopulateCallAsync("WIN.WORKS.JOB.CODE.GET", dms.record("JobPage"), False)

        Catch e As Exception
            WriteDiagnostics("frmUsageReport.vb_Populate - Error: " & e.Message, Nothing)
        End Try

    End Sub

    Private Sub rptJobs_RowClicked(ByVal RowNo As Integer) Handles rptJobs.RowClicked
        Try
            ' Column 0 of the clicked row is the job code, and JobText copies it, so the report
            ' heading shows the code itself.
            JobCode = Me.rptJobs.Item(RowNo, 0)
            JobText = JobCode

        Catch e As Exception
            WriteDiagnostics("frmUsageReport.vb_rptJobs_RowClicked - Error: " & e.Message, Nothing)
        End Try

    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click

        Try
            ' Or evaluates all three tests, and any blank value stops the click before the tab
            ' switches.
            If dms.data("Date", 1, 0, 0) = "" Or dms.data("Date", 2, 0, 0) = "" Or JobCode = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Must enter date from/to and select a job code!", MsgBoxStyle.Exclamation, "Job Useage Report")
                Exit Sub
            End If

            TabControl1.SelectedTabPage = tabReport

            ' "tmp" carries from-date, to-date, job code and field 4 of "Date", in that order, as
            ' the report request.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dms.data("Date", 1, 0, 0)
            dms.data("tmp", 2, 0, 0) = dms.data("Date", 2, 0, 0)
            dms.data("tmp", 3, 0, 0) = JobCode
            dms.data("tmp", 4, 0, 0) = dms.data("Date", 4, 0, 0)
            Me.report.Heading = "Job Code Usage Report for Job " & JobText & " from " & dms.dataDate("Date", 1, 0, 0) & " to " & dms.dataDate("Date", 2, 0, 0)
            Me.report.PopulateCallAsync("JOB.CODE.INVOICE.REPORT", dms.record("tmp"), False)

        Catch ex As Exception
            WriteDiagnostics("frmUsageReport.vb_btnReport_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click

        Try
            Me.report.Print("")

        Catch e1 As Exception
            WriteDiagnostics("frmUsageReport.vb_mnuPrint_Click - Error: " & e1.Message, Nothing)
        End Try

    End Sub

    Private Sub mnuExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExport.Click

        Try
            Me.report.ExportCsv()

        Catch e2 As Exception
            WriteDiagnostics("frmUsageReport.vb_mnuExport_Click - Error: " & e2.Message, Nothing)
        End Try

    End Sub

    Private Sub report_RowSelected2(ByVal rowNo As Integer) Handles report.RowSelected2
        Dim newRowNo As Integer
        Dim invoice As String
        Dim functions As New DmsObjects.Functions

        ' The row number from the event is mapped through RowBookmark, and column 2 of that row is
        ' then passed to GetDocument as the invoice key.
        newRowNo = Me.report.RowBookmark(rowNo)
        invoice = Me.report.Item(newRowNo, 2)
        Call functions.GetDocument("INVOICE", invoice, True, dmsuser.BranchNo, True, 5, 1, True)

    End Sub
End Class
