''' <summary>
''' Lists the branch's recurring nominal ledger journals in DmsReport1 and lets the user open,
''' remove or post them. Each list reload builds a "tmp" record holding the branch number and calls
''' the list program asynchronously. The list is reloaded on load, after a journal dialog closes and
''' after a removal. Posting uses the "Journal" record, whose first field (the posting date) must
''' already be filled. Branch and staff numbers are added to that record before the post program
''' runs.
''' </summary>
Public Class frmNominalLedgerRecurringJournalPost

    Private Sub frmNominalLedgerRecurringJournalPost_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsUser.BranchNo
            DmsReport1.PopulateCallAsync("WIN.NL.RECURRING.JOURNAL.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerRecurringJournalPost_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' The first column of the chosen row is passed to the journal dialog, and the list is
            ' reloaded after the dialog closes so any edits appear.
            Dim frm As New frmNominalLedgerRecurringJournal(DmsReport1(RowNo, 0))
            frm.ShowDialog()

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsUser.BranchNo
            DmsReport1.PopulateCallAsync("WIN.NL.RECURRING.JOURNAL.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerRecurringJournalPost.DmsReport1_RowSelected() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPost_Click(sender As Object, e As EventArgs) Handles btnPost.Click
        Try

            ' An empty first field of the "Journal" record stops the post with a prompt and leaves
            ' the form open.
            If dms.data("Journal", 1, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Please enter a posting date.", MsgBoxStyle.Exclamation, "Post Recurring Journals")
                Exit Sub
            End If


            dms.CreateRecordOnly("Result")
            dms.data("Journal", 2, 0, 0) = dmsUser.BranchNo
            dms.data("Journal", 3, 0, 0) = dmsUser.StaffNo
            dms.record("Result") = dms.CallProg("WIN.NL.RECURRING.JOURNAL.POST", dms.record("Journal"))
            ' A result of "1" in field 1 means success, and field 2 is then the key of the "BATCH"
            ' document to open.
            If dms.data("Result", 1, 0, 0) = "1" Then
                Dim Document As New DmsObjects.Functions

                Document.GetDocument("BATCH", dms.data("Result", 2, 0, 0), False, CStr(dmsUser.BranchNo), False, 5, 1, True)
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerRecurringJournalPost.btnPost_Click() - Error: " & ex.Message, Nothing)
        End Try
        ' This line is outside the Try, so the form closes whether posting succeeded, returned
        ' another result or threw.
        Me.Close()
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try
            If IsNothing(DmsReport1.SelectedRowIndex) Then Exit Sub

            Dim code As String = DmsReport1(DmsReport1.SelectedRowIndex, 0)

            dms.CreateRecordOnly("temp")
            dms.data("temp", 1, 0, 0) = code

            ' The remove program's return value is ignored, so only an exception shows the failure
            ' message.
            dms.CallProg("WIN.NL.RECURRING.JOURNAL.REMOVE", dms.record("temp"))

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsUser.BranchNo
            DmsReport1.PopulateCallAsync("WIN.NL.RECURRING.JOURNAL.LIST", dms.record("tmp"), False)

            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerRecurringJournalPost.BtnDelete_Click() - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("Unable to delete the recurring journal.", MsgBoxStyle.Exclamation, "Post Recurring Journals")
        End Try
    End Sub
End Class
