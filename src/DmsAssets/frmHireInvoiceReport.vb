' Runs the hire invoice report into the grid when the button is clicked, passing the form's Report
' record, and opens the selected row's invoice for the user's branch.
Imports TalvoTia
Public Class frmHireInvoiceReport
    Inherits TalvoTia.fmDmsBaseReport

    Private Sub frmHireUtilisationReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keeps the grid 50 pixels narrower than the form.
        DmsReport.Width = Me.Width - 50
    End Sub
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        DmsReport.PopulateCallAsync("WIN.HIRE.INVOICE.REPORT", dms.record("Report"))
    End Sub
    Private Sub DmsReport_RowSelected(ByVal RowNo As Integer) Handles DmsReport.RowSelected
        Dim f As New DmsObjects.Functions
        f.GetDocument("INVOICE", DmsReport.Item(RowNo, 0), True, frmDmsBase.dmsuser.BranchNo)
    End Sub
End Class
