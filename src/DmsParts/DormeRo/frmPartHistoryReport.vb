' Runs the parts history report as soon as the form is shown: the Shown handler calls
' PopulateData, which builds a scratch record holding the user's branch number and hands it to the
' report control to fill asynchronously from a server-side program.
Imports DmsParts
Namespace Global.DormeRo
Public Class frmPartHistoryReport
    Inherits TalvoTia.frmDmsBase


    Private Sub FrmPartHistoryReport_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try

            PopulateData()

        Catch myEx As Exception
            Me.WriteDiagnostics("frmPartsHistoryReport_frmPartsHistoryReport_Load - Error: " & myEx.Message, Nothing)
        End Try
    End Sub

    Private Sub PopulateData()
        Try

            dms.CreateRecordOnly("tmp")
            ' Field 1 of the scratch record "tmp" carries the branch number, the only argument
            ' sent to the report program.
            dms.data("tmp", 1, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.PleaseWait("Populating Report")
            SolrifenReport1.PopulateCallAsync("WIN.PARTS.HISTORY.REPORT", dms.record("tmp"))
            SolrifenReport1.Heading = "Parts History Report"

        Catch myEx As Exception
            Me.WriteDiagnostics("frmPartHistoryReport.PopulateData - Error: " & myEx.Message)
        End Try
    End Sub
End Class
End Namespace
