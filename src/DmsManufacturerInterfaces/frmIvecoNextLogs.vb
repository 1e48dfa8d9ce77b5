Imports DorleVo

''' <summary>
''' Shows the NEXT01 and NEXT2 logs, each report starting its own background load when it loads.
''' </summary>
Public Class frmIvecoNextLogs

    Private Sub DmsReport1_Load(sender As Object, e As EventArgs) Handles DmsReport1.Load
        Try

            ' Both reports reuse the record name "tmp", so each handler creates it again before
            ' filling and passing it.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = "LDS" 'serve per creare la tabella quando non c'è il dataloadpath in fase di load della pagine
            DmsReport1.PopulateCallAsync("WIN.IVECO.NEXT01.REPORT", dms.record("tmp"), False)


        Catch ex As Exception
            ' Errors are only logged here, so a failed load does not stop the form.
            WriteDiagnostics("frmIvecoNextLogs_DmsReport1_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport2_Load(sender As Object, e As EventArgs) Handles DmsReport2.Load
        Try

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = "LDS" 'serve per creare la tabella quando non c'è il dataloadpath in fase di load della pagine
            DmsReport2.PopulateCallAsync("WIN.IVECO.NEXT2.REPORT", dms.record("tmp"), False)


        Catch ex As Exception
            WriteDiagnostics("frmIvecoNextLogs_DmsReport2_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmIvecoNextLogs_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
