''' <summary>
''' On load, this form passes the shared "Data" record, which Setup fills, to the host enquiry-count
''' program and shows field 1 of the reply in the label.
''' </summary>
Public Class frmSalesKpiNoEnquiries
    Private Sub lblEnquiryCount_Click(sender As Object, e As EventArgs) Handles lblEnquiryCount.Click

    End Sub

    Private Async Sub frmSalesKpiNoEnquiries_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With dms
            .record("KPI") = Await dms.CallProgAsync("WIN.SALES.KPI.ENQUIRYCOUNT", dms.record("Data"))
        End With
        lblEnquiryCount.Text = dms.data("KPI", 1, 0, 0)
    End Sub
End Class
