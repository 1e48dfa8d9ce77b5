''' <summary>
''' Fills rptPacknoteReport asynchronously from the WIN.PACKNOTE.REPORT call, passing the record
''' created under "tmp". Choosing a row copies its "Pack Note No." cell into PackNoteNo, sets
''' DialogResult to OK and closes the form, so callers should read PackNoteNo only after an OK
''' result. Any exception during selection goes to WriteDiagnostics instead of propagating.
''' </summary>
Public Class frmPackNoteReport
    Private _PackNoteNo As String = ""
    Public ReadOnly Property PackNoteNo() As String
        Get
            PackNoteNo = _PackNoteNo
        End Get
    End Property

    Private Sub frmPackNoteReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("tmp")
        rptPacknoteReport.PopulateCallAsync("WIN.PACKNOTE.REPORT", dms.record("tmp"))
    End Sub

    Private Sub rptPacknoteReport_RowSelected(RowNo As Integer) Handles rptPacknoteReport.RowSelected
        Try
            _PackNoteNo = rptPacknoteReport(RowNo, "Pack Note No.")
            DialogResult = DialogResult.OK
            Close()
        Catch ex As Exception
            WriteDiagnostics("frmPackNoteReport_rptPacknoteReport_RowSelected" & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
