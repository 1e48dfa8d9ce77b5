''' <summary>
''' Recurring journal list: the branch's recurring journals from WIN.NL.RECURRING.JOURNAL.LIST;
''' selecting a row opens the journal in frmNominalLedgerRecurringJournal and the list is read
''' again afterwards. The form was not in the tree; it is written like the list half of
''' frmNominalLedgerRecurringJournalPost.
''' </summary>
Public Class frmNominalLedgerRecurringJournalList
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Writes the list shown in DmsReport1 out through the report's own CSV export.
    ''' </summary>
    Friend WithEvents dmsBtnExport As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.dmsBtnExport = New DorleVo.DmsButton
        Me.DmsReport1 = New DorleVo.DmsReport
        Me.SuspendLayout()
        Me.dmsBtnExport.Text = "Export"
        Me.dmsBtnExport.Location = New System.Drawing.Point(12, 12)
        Me.dmsBtnExport.Size = New System.Drawing.Size(75, 23)
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.Location = New System.Drawing.Point(12, 44)
        Me.DmsReport1.Size = New System.Drawing.Size(960, 600)
        Me.DmsReport1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Controls.AddRange(New Control() {Me.dmsBtnExport, Me.DmsReport1})
        Me.ClientSize = New System.Drawing.Size(984, 656)
        Me.Name = "frmNominalLedgerRecurringJournalList"
        Me.Text = "Recurring Journals"
        Me.ResumeLayout(False)
    End Sub

    Private Sub frmNominalLedgerRecurringJournalList_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            dms.CreateRecordOnly("tmp")
            ' tmp holds the branch as the list call's only parameter. It stays alive so that a row
            ' selection can re-run the same call.
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            DmsReport1.PopulateCallAsync("WIN.NL.RECURRING.JOURNAL.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerRecurringJournalList_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Column 0 holds the journal code.
            Using frm As New frmNominalLedgerRecurringJournal(DmsReport1(RowNo, 0))
                frm.ShowDialog()
            End Using
            ' The list is read again after the editor closes, so changes made there show in it.
            DmsReport1.PopulateCallAsync("WIN.NL.RECURRING.JOURNAL.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerRecurringJournalList.DmsReport1_RowSelected() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub dmsBtnExport_Click(sender As Object, e As EventArgs) Handles dmsBtnExport.Click
        DmsReport1.ExportCsv()
    End Sub
End Class
