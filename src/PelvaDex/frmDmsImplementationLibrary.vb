' Lists library entries from a report call, opens an edit dialog to add or change an entry, and
' deletes the last clicked entry. Every add, edit or delete reloads the list through
' RefreshLibrary, which reuses the same shared "tmp" record as the delete.
Imports TalvoTia

Public Class frmDmsImplementationLibrary

    Private _SelectedRow As Integer

    Private Sub rptLibrary_Load(sender As Object, e As EventArgs) Handles rptLibrary.Load
    End Sub

    Private Sub rptLibrary_RowClicked(rowno As Integer) Handles rptLibrary.RowClicked
        ' Only a row click sets this and enables delete; the delete handler disables the button
        ' again.
        _SelectedRow = rowno
        btnDeleteLine.Enabled = True
    End Sub

    Private Async Sub frmDmsImplementationLibrary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await RefreshLibrary()
    End Sub

    Private Async Function RefreshLibrary() As Task

        ' The record is rebuilt before each report call because the delete handler also writes
        ' "tmp".
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = ""

        Await rptLibrary.PopulateCallAsync("WIN.DMS.LIBRARY.REPORT", dms.record("tmp"), False)

    End Function

    Private Async Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click

        Dim x As New frmDmsImplemenatationLibraryEdit

        ' ShowDialog blocks, so the refresh runs only after the dialog closes.
        x.ShowDialog()
        x.Dispose()
        Await RefreshLibrary()
    End Sub

    Private Async Sub rptLibrary_RowSelected2(rowNo As Integer) Handles rptLibrary.RowSelected2

        ' Column 0 of the row identifies the entry, as it does for delete.
        Dim x As New frmDmsImplemenatationLibraryEdit(rptLibrary.Item(rowNo, 0))

        x.ShowDialog()
        x.Dispose()
        Await RefreshLibrary()
    End Sub

    Private Async Sub btnDeleteLine_Click(sender As Object, e As EventArgs) Handles btnDeleteLine.Click

        dms.CreateRecordOnly("tmp")
        ' The entry in column 0 of the last clicked row is the one removed.
        dms.data("tmp", 1, 0, 0) = rptLibrary.Item(_SelectedRow, 0)

        dms.CallProg("WIN.DMS.LIBRARY.DELETE", dms.record("tmp"))
        btnDeleteLine.Enabled = False

        Await RefreshLibrary()

    End Sub

End Class
