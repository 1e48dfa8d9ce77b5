''' <summary>
''' Shows the nominal transactions of one batch and lets the user open or print them. The
''' constructor fetches the batch record through WIN.GET.BATCH, Load fills the report, and a
''' selected row opens a modal transaction view. Every handler uses the batch number kept at
''' construction.
''' </summary>
Public Class frmCopyBatch
    Inherits TalvoTia.frmDmsBase

    Private _BatchNo As String

    Public Sub New(BatchNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _BatchNo = BatchNo

        dms.CreateRecordOnly("tmp")
        dms.CreateRecordOnly("Batch")
        ' The batch number goes in field 1 of the scratch tmp record, which is sent to
        ' WIN.GET.BATCH.
        dms.data("tmp", 1, 0, 0) = _BatchNo
        dms.record("Batch") = dms.CallProg("WIN.GET.BATCH", dms.record("tmp"))
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmCopyBatch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            ' The report is keyed by field 7 holding the batch number with a B prefix, so batch
            ' 1234 gives B1234.
            dms.data("tmp", 7, 0, 0) = "B" & _BatchNo
            DmsReport1.PopulateCallAsync("WIN.NOMINAL.TRANSACTION.REPORT", dms.record("tmp"), False)

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmCopyBatch_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Column 0 of the chosen row keys the view, which is disposed once its dialog closes.
            Dim View As New frmNominalTransactionView(DmsReport1(RowNo, 0))
            View.ShowDialog()
            View.Dispose()

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmCopyBatch.DmsReport1_RowSelected() - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            ' This local Functions instance hides the form's dms member.
            Dim dms As DmsObjects.Functions = New DmsObjects.Functions

            dms.GetDocument("BATCH", _BatchNo, False, CStr(dmsuser.BranchNo), False, 5, 1, True)
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmCopyBatch.btnPrint_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
