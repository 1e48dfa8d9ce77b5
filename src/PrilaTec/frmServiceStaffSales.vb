''' <summary>
''' Builds a "Report" record from the user's branch number, a fixed "1" and the current month, then
''' asks DmsReport to fill itself from the WIN.WORKS.STAFF.SALES.REPORT call without waiting. A
''' change in DmsLookup1 runs that request again. Errors are written to diagnostics instead of being
''' raised.
''' </summary>
Public Class frmServiceStaffSales


    Private Sub frmPartsStaffSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            dms.CreateRecordOnly("Report")


            dms.data("Report", 1, 0, 0) = dmsuser.BranchNo


            dms.data("Report", 2, 0, 0) = "1"
            ' Now.Month runs from 1 to 12, so a March run sends 3.
            dms.data("Report", 3, 0, 0) = Now.Month
            Call Populate()

        Catch ex As Exception
            WriteDiagnostics("frmServiceStaffSales.vb_frmPartsStaffSales_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Populate()

        Try

            DmsReport.PopulateCallAsync("WIN.WORKS.STAFF.SALES.REPORT", dms.record("Report"), False)


        Catch ex As Exception
            WriteDiagnostics("frmServiceStaffSales.vb_populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport_Click(sender As Object, e As EventArgs) Handles DmsReport.Click

    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged

        ' The request is resent with the Report record's current values, and nothing here copies
        ' the lookup's value into that record.
        Call Populate()


    End Sub

    Private Sub DmsReport_RowSelected(RowNo As Integer) Handles DmsReport.RowSelected

    End Sub


End Class
