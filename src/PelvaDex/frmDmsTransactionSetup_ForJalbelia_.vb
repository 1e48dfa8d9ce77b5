' Loads transaction setup lines into DmsReport1 through a server call, stages one line in the
' shared "Update" record, and sends it back for saving. Populate requests the list with a "tmp"
' record whose field 1 is "1". Selecting a row or clicking DmsButton1 rebuilds "Update", and the
' save button sends it, then reloads the list.
Partial Public Class frmDmsTransactionSetup
    Inherits TalvoTia.frmDmsBase

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmDmsTransactionSetup_Load(sender As Object, e As EventArgs)
        Call Populate()
    End Sub

    Private Sub Populate()
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = "1"
        DmsReport1.PopulateCallAsync("WIN.DMS.BILLING.TRANSACTION.SETUP.LOAD", dms.record("tmp"), False)
    End Sub

    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2
        ' Copies the row's eleven columns into fields 1 to 11 of a fresh record, so no values
        ' remain from an earlier selection.
        dms.CreateRecordOnly("Update")
        dms.data("Update", 1, 0, 0) = DmsReport1.Item(rowNo, 0)
        dms.data("Update", 2, 0, 0) = DmsReport1.Item(rowNo, 1)
        ' Column 2 acts as a true/false flag and is stored in field 3 as 1 or 0.
        If DmsReport1.Item(rowNo, 2) Then
            dms.datanumeric("Update", 3, 0, 0) = 1
        Else
            dms.datanumeric("Update", 3, 0, 0) = 0
        End If
        dms.datamr2("Update", 4, 0, 0) = DmsReport1.Item(rowNo, 3)
        dms.data("Update", 5, 0, 0) = DmsReport1.Item(rowNo, 4)
        dms.datamr2("Update", 6, 0, 0) = DmsReport1.Item(rowNo, 5)
        dms.data("Update", 7, 0, 0) = DmsReport1.Item(rowNo, 6)
        dms.datamr2("Update", 8, 0, 0) = DmsReport1.Item(rowNo, 7)
        dms.data("Update", 9, 0, 0) = DmsReport1.Item(rowNo, 8)
        dms.datamr2("Update", 10, 0, 0) = DmsReport1.Item(rowNo, 9)
        dms.data("Update", 11, 0, 0) = DmsReport1.Item(rowNo, 10)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        dms.CreateRecordOnly("Update")
        dms.data("Update", 1, 0, 0) = "New"
        ' The new line's field 11 is one past the current row count: with 4 rows it is "5".
        dms.data("Update", 11, 0, 0) = CStr(DmsReport1.DataRowCount + 1)
    End Sub

    Private Sub btnSave_Click_1(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Nothing is sent while field 1 is empty.
        If dms.data("Update", 1, 0, 0) <> "" Then
            dms.CallProg("WIN.DMS.BILLING.TRANSACTION.SETUP.SAVELINE", dms.record("Update"))
            ' Reloads the list so that the saved line appears in it.
            Call Populate()
        End If
    End Sub
End Class
