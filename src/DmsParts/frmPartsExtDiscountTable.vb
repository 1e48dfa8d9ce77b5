' Shows the branch's extended discount lines for the two lookup values and lets the user add, edit
' or delete them. Once both lookups hold values, changing either one reloads the table. A row
' click remembers that row and enables update and delete. Every action ends by reloading, which
' disables those buttons again.
Imports DorleVo
Public Class frmPartsExtDiscountTable
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Row index from the last row click, read only while update and delete are enabled.
    ''' </summary>
    Dim _CurrentRow As Integer
    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged, DmsLookup1.DmsChanged
        If dms.data("Lookup", 1) <> "" AndAlso dms.data("Lookup", 2) <> "" Then
            populate()
        End If
    End Sub
    Private Sub populate()
        ' The third lookup field passes the user's branch number to the display call.
        dms.data("Lookup", 3) = dmsuser.BranchNo
        DmsTable1.PopulateCall("WIN.PARTS.DISCOUNT.MATRIX.DISPLAY", dms.Record("Lookup"))
        btnUpdate.Enabled = False
        btnDelete.Enabled = False
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        _CurrentRow = RowNo
        btnDelete.Enabled = True
        btnUpdate.Enabled = True
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim AnsYN As MsgBoxResult
        AnsYN = DorleVo.clsDmsData.DmsMsgbox("Delete Line?", MsgBoxStyle.YesNo, "Delete Line")
        ' Any answer other than No goes ahead with the delete.
        If AnsYN <> MsgBoxResult.No Then
            ' Key joins lookup 2, lookup 1 and the row's columns 6 and 7 with dots after
            ' EXT.DCODE, in the branch's promotions file, read with a lock before deleting.
            dms.CreateRecord("Record", "PARTS.PROMOTIONS,BR" & dmsuser.BranchNo, "EXT.DCODE." & dms.data("Lookup", 2) & "." & dms.data("Lookup", 1) & "." & DmsTable1.data(_CurrentRow, 6) & "." & DmsTable1.data(_CurrentRow, 7), DorleVo.clsDmsData.ReadAction.ReadLock)
            dms.DeleteRecord("Record")
            populate()
        End If

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        updateRecord()
    End Sub
    Private Sub updateRecord()
        Dim x As New frmPartsExtDiscountTableLine(dms.data("Lookup", 1), dms.data("Lookup", 2), DmsTable1.data(_CurrentRow, 6), DmsTable1.data(_CurrentRow, 7))
        x.ShowDialog()
        x.Dispose()
        populate()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' "0" in place of the row's columns 6 and 7 opens the editor for a new line.
        Dim x As New frmPartsExtDiscountTableLine(dms.data("Lookup", 1), dms.data("Lookup", 2), "0", "0")
        x.ShowDialog()
        x.Dispose()
        populate()

    End Sub
End Class
