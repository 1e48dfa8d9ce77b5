' Fills a report when the form opens and opens a training log dialog for a selected row. On load,
' a "tmp" record is created with field 1 set to 1 and passed to the report call.
Imports DorleVo
Imports TalvoTia

Public Class frmDmsTrainingProgress
    Inherits TalvoTia.frmDmsBase

    Private Sub frmDmsTrainingProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = 1
            Me.DmsReport1.PopulateCallAsync("WIN.DMS.TRAINING.LOG.PROGRESS", dms.record("tmp"), False)
        Catch ex As Exception
            Me.WriteDiagnostics("frmDmsTrainingProgress_frmDmsTrainingProgress_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Column 0 of the selected row goes to the log dialog, and Using disposes that dialog
            ' once it closes.
            Using frm As New frmDmsTrainingLog(Me.DmsReport1.Item(RowNo, 0))
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            Me.WriteDiagnostics("frmDmsTrainingProgress_DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
