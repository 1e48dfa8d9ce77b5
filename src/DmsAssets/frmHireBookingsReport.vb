' Requests the hire bookings document for the user's branch: the button stores the branch number
' in the "Report" record, passes that record's string value to GetDocument, then closes the form.
Imports DorleVo.clsDmsData
Imports TalvoTia.frmDmsBase

Public Class frmHireBookingsReport

    Private Sub frmHireBookingsReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

    Private Sub btnReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Dim HireBks As DmsObjects.Functions

        HireBks = New DmsObjects.Functions
        dms.set_data("Report", 1, 1, 0, dmsuser.BranchNo) 'send branch number to data record

        HireBks.GetDocument("HIREBOOKINGS", dms.record("Report").StringVal, True, dmsuser.BranchNo, False, 5, 1, True)

        Me.Close()
    End Sub
End Class
