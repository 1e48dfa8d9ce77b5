''' <summary>
''' Runs the customer follow-up report when the button is clicked, passing the form's Report record
''' to the report control asynchronously.
''' </summary>
Public Class frmFollowUpOverview
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try
            DmsReport1.PopulateCallAsync("WIN.CUSTOMER.FOLLOW.UP.REPORT", dms.record("Report"), False)
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmFollowUpOverview.btnReport_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub

End Class
