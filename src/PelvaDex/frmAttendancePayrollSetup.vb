''' <summary>
''' Shows the payroll code list and reloads it after each edit: a row click or Add opens the update
''' dialog modally with a row number.
''' </summary>
Public Class frmAttendancePayrollSetup
    Private Sub frmAttendancePayrollSetup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        PopulateTable()
    End Sub
    Private Sub PopulateTable()
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = "1"
        DmsReport1.PopulateCallAsync("WIN.ATTENDANCE.PAYROLL.CODES.LIST", dms.record("tmp"), False)
    End Sub

    Private Sub DmsReport1_Load(sender As Object, e As System.EventArgs) Handles DmsReport1.Load

    End Sub
    Private Sub DmsReport1_RowClicked(rowno As Integer) Handles DmsReport1.RowClicked
        Dim X As New frmAttendanceUpdatePayrollCode(rowno)
        X.ShowDialog()
        ' This runs only after ShowDialog returns, so changes made in the dialog show in the list.
        PopulateTable()

    End Sub


    Private Sub btnAdd_Click(sender As Object, e As System.EventArgs) Handles btnAdd.Click
        ' Passes the current row count where a row click passes the clicked row number.
        Dim X As New frmAttendanceUpdatePayrollCode(DmsReport1.DataRowCount)
        X.ShowDialog()
        PopulateTable()
    End Sub
End Class
