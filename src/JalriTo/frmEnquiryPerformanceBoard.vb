' Fills the rptDetail report on load by building a "Report" record that holds the user's staff
' number and a date string, then awaiting the named populate call with that record; errors are
' only written to diagnostics.
Imports TalvoTia.frmDmsBase
Imports DorleVo.clsDmsData

Public Class frmEnquiryPerformanceBoard

    Private Sub frmEnquiryPerformanceBoard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Populate()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryPerformanceBoard.frmEnquiryPerformanceBoard_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptDetail_RowSelected(RowNo As Integer) Handles rptDetail.RowSelected

    End Sub
    Private Sub rptDetail_RowClicked(rowno As Integer) Handles rptDetail.RowClicked

    End Sub
    ''' <summary>
    ''' Async Sub, so the Load handler's Try never sees errors raised after the first Await; this
    ''' method's own Catch handles those.
    ''' </summary>
    Private Async Sub Populate()
        Try
            dms.CreateRecordOnly("Report")
            dms.data("Report", 1, 0, 0) = dmsuser.StaffNo
            dms.data("Report", 2, 0, 0) = CStr([Date]())

            Await rptDetail.PopulateCallAsync("WIN.SALES.TOOLKIT.PERFORMANCE.BOARD", dms.record("Report"), False)
            rptDetail.BackColor = rptDetail.Parent.BackColor
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryPerformanceBoard.Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
