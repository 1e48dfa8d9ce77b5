''' <summary>
''' The sales manager's enquiry log (Enquiry.ShowManagersEnquiryLog): every enquiry of the user's
''' branch from WIN.CUSTOMER.ENQUIRY.LOG (field 3 = branch, as frmEnquiryLog asks for a general
''' manager); a row opens that enquiry as manager (column 0 = enquiry number).
''' </summary>
Public Class frmEnquiryAnalysisReport
    Inherits TalvoTia.frmDmsBase

    Private WithEvents rptEnquiries As New DorleVo.DmsReport With {.Dock = DockStyle.Fill}

    Public Sub New()
        Text = "Enquiry Analysis"
        ClientSize = New Size(1000, 600)
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(rptEnquiries)
    End Sub

    Public Sub DmsShowDialog()
        ShowDialog()
    End Sub

    Private Async Sub frmEnquiryAnalysisReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 3) = dmsuser.BranchNo
            Await rptEnquiries.PopulateCallAsync("WIN.CUSTOMER.ENQUIRY.LOG", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryAnalysisReport.Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptEnquiries_RowSelected(RowNo As Integer) Handles rptEnquiries.RowSelected
        Try
            Dim frm As New Enquiry
            frm.RetrieveEnquiryAsManager(rptEnquiries.Item(RowNo, 0))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmEnquiryAnalysisReport.rptEnquiries_RowSelected - Error: " & ex.Message)
        End Try
    End Sub
End Class
