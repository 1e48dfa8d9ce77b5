' Dialog that, when the report button is clicked, requests the VWBACKEND document for the current
' user's branch through DmsObjects.Functions.GetDocument and then closes; Cancel closes it with no
' request.
Imports DmsObjects

Public Class frmVWBackendReports

    Private Sub frmVWBackendReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try
            Dim objFunctions As New DmsObjects.Functions
            Call objFunctions.GetDocument("VWBACKEND", dms.data("ReportDate"), True, dmsUser.BranchNo, , 5, , True)
            Me.Close()
        Catch ex As Exception
            ' Errors go to WriteDiagnostics, and Me.Close is skipped, so the form stays open for
            ' another try.
            WriteDiagnostics("frmVWBackendReports_btnReport_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
