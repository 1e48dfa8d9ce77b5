' Lets a user pick a hire customer, list that customer's insurance policies, and load, add or save
' one policy through server program calls. btnSelect_Click must run first, because it sets
' _CustomerId, which the later handlers put into the "tmp" record. The selected policy's data is
' kept in the "Insurance" record, which btnSave_Click sends back before reloading the list.
Partial Public Class frmHireInsuranceUpdate
    Inherits TalvoTia.frmDmsBase
    Dim customer As New JalriTo.Customer
    Dim _CustomerId As String
    Private Sub frmHireInsuranceUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        _CustomerId = customer.SearchCustomerHire
        dms.data("Customer") = customer.CustomerName
        dms.CreateRecordOnly("tmp")
        dms.data("tmp") = _CustomerId
        rptPolicies.PopulateCallAsync("WIN.HIRE.INSURANCE.LIST", dms.record("tmp"))
    End Sub



    Private Sub tblPolicies_RowSelected(RowNo As Integer) Handles rptPolicies.RowSelected
        dms.CreateRecordOnly("tmp")
        dms.data("tmp") = _CustomerId
        ' Field 2 is RowNo plus one, so row 0 requests entry 1.
        dms.data("tmp", 2) = RowNo + 1
        dms.record("Insurance") = dms.CallProg("WIN.HIRE.INSURANCE.GET", dms.record("tmp"))
        TabControl1.SelectedTabPage = tabDetails
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        dms.CreateRecordOnly("tmp")
        dms.data("tmp") = _CustomerId
        ' Field 2 is one past the row count, so with 3 listed policies entry 4 is fetched for a
        ' new policy.
        dms.data("tmp", 2) = rptPolicies.Splits(0).Rows.Count + 1
        dms.record("Insurance") = dms.CallProg("WIN.HIRE.INSURANCE.GET", dms.record("tmp"))
        TabControl1.SelectedTabPage = tabDetails

        tabDetails.Enabled = True
    End Sub

    Private Sub tabDetails_Click(sender As Object, e As EventArgs) Handles tabDetails.Click

    End Sub

    Private Async Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        dms.CallProg("WIN.HIRE.INSURANCE.SET", dms.record("Insurance"))
        TabControl1.SelectedTabPage = tabPolicies
        ' "tmp" still holds field 2 from the last row select or add, alongside the customer id.
        Await rptPolicies.PopulateCallAsync("WIN.HIRE.INSURANCE.LIST", dms.record("tmp"))

        tabDetails.Enabled = True
    End Sub
End Class
