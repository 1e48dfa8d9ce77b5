' Awaits a named call that fills the results report with the F24Results record, keeping the button
' disabled meanwhile and logging any failure.
Imports System
Imports DorleVo

Public Class FrmForce24UpdateResults

#Region "Private Methods"

    Private Async Sub BtnReport_Click(sender As Object, e As EventArgs) Handles BtnReport.Click
        Try
            ' Disabled during the await so repeated clicks can't start overlapping calls; both
            ' paths re-enable it.
            Me.BtnReport.Enabled = False
            Await Me.RptF24Results.PopulateCallAsync("WIN.FORCE24.ENQUIRY.UPDATE.LIST.RESULTS", dms.record("F24Results"), False)
            Me.BtnReport.Enabled = True
        Catch ex As Exception
            Me.BtnReport.Enabled = True
            WriteDiagnostics(String.Format("FrmForce24UpdateResults_BtnReport_Click Error: {0}", ex.Message), Nothing)
        End Try
    End Sub
#End Region

End Class
