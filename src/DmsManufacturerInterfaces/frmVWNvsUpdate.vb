' Offers Run and Cancel buttons: Run sends the user's branch number as field 1 of a temporary
' record to WIN.VW.FIX.SLI.ORDER through the report control, waits for it to fill, then exports
' the result as CSV.
Imports TalvoTia
Public Class frmVWNvsUpdate
    Inherits frmDmsBase

    Private Sub frmVWNvsUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmVWNvsUpdate_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Async Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, CStr(dmsuser.BranchNo))
            ' Awaiting here means ExportCsv runs only after population finishes; if population
            ' throws, the export is skipped and the error is logged.
            Await DmsReport1.PopulateCallAsync("WIN.VW.FIX.SLI.ORDER", dms.get_record("tmp"), False)
            DmsReport1.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("frmVWNvsUpdate_btnRun_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
