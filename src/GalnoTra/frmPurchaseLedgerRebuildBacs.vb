''' <summary>
''' Creates a BACS record when the form loads; on button click it requires a batch number, passes
''' that record to the report's regenerate call and exports the result as CSV.
''' </summary>
Public Class frmPurchaseLedgerRebuildBacs
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmPurchaseLedgerRebuildBacs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("BACS")
        Catch ex As Exception

        End Try
    End Sub

    Private Async Sub btnRebuildBacs_Click(sender As Object, e As EventArgs) Handles btnRebuildBacs.Click
        Try
            ' The first field of the BACS record holds the batch number, and an empty value stops
            ' here before any report call.
            If dms.data("BACS", 1, 0, 0) = "" Then
                MsgBox("Please enter a batch no!", MsgBoxStyle.Exclamation, "Batch no Missing")
                Exit Sub
            End If

            Await DmsReport1.PopulateCallAsync("WIN.REGENERATE.PL.BACS.FILE", dms.record("BACS"), False)
            ' Runs only after the awaited call finishes, so the CSV holds the regenerated data.
            DmsReport1.ExportCsv()

        Catch ex As Exception
            MsgBox($"Error rebuilding BACS:{ex.Message}! Please try again and if the issue persists please contact the helpdesk!", MsgBoxStyle.Exclamation, "Rebuild Error")
        End Try
    End Sub
End Class
