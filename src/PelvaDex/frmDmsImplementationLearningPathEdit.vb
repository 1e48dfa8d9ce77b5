''' <summary>
''' Shows a learning-path report loaded by a remote call, lets the user delete the clicked row or
''' open an item dialog for a selected row, and reloads the report after each change.
''' </summary>
Public Class frmDmsImplementationLearningPathEdit

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Hide()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Row number from the last RowClicked event; Delete reads it and stays disabled until a row is
    ''' clicked.
    ''' </summary>
    Dim _selectedRow As Integer = 0
    Private Sub DmsReport1_RowClicked(rowno As Integer) Handles DmsReport1.RowClicked
        _selectedRow = rowno
        btnDelete.Enabled = True
    End Sub

    Private Async Sub frmDmsImplementationLearningPathEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await Populate()

    End Sub
    Private Async Function Populate() As Task(Of Task())
        ' The scratch "tmp" record carries the call's arguments, here field 1 set to "1".
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1) = "1"
        Await DmsReport1.PopulateCallAsync("WIN.IMPLEMENTATION.LEARNING.PATHS.REPORT", dms.Record("tmp"), False)
    End Function
    Private Async Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1) = _selectedRow
        dms.CallProg("WIN.IMPLEMENTATION.LEARNING.PATH.DELETE", dms.Record("tmp"))
        ' Disabled again so another delete needs a fresh row click.
        btnDelete.Enabled = False
        Await Populate()
    End Sub

    Private Async Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2
        Using tmpProgress As New frmDmsImplementationLearningPathItem(rowNo + 1)
            tmpProgress.ShowDialog()
        End Using
        ' Reloads only after the modal dialog closes, so its changes appear.
        Await Populate()
    End Sub

End Class
