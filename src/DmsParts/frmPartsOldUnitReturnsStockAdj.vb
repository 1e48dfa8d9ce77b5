' Records old-unit part returns for a stock check. Entering a part number looks up the part's
' details for the user's branch and accepts it only if detail field 18 or 52 is filled. Add then
' sends the Part record, with branch, staff and the current stock check and batch numbers, to the
' server program and lists the part in the grid. Both handlers share the Part and PartDetails
' records, so Add relies on details loaded by the part-number lookup.
Imports DorleVo

Public Class frmPartsOldUnitReturnsStockAdj
    ''' <summary>
    ''' Both numbers start unset and are replaced by the values returned from each add, so later
    ''' adds continue the same stock check and batch.
    ''' </summary>
    Private _StockCheckNo As String
    Private _BatchNo As String

    Private Sub txtPartNo_DmsUpdated() Handles txtPartNo.DmsUpdated
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = dms.data("Part", 1)
            dms.data("tmp", 2) = CStr(dmsuser.BranchNo)
            dms.CreateRecordOnly("PartDetails")

            dms.Record("PartDetails") = dms.CallProg("WIN.PARTS.GET.DETAIL", dms.Record("tmp"))

            ' A "0" in the first detail field means the lookup found no part; both records are
            ' cleared so nothing from the rejected part reaches Add.
            If dms.data("PartDetails", 1) = "0" Then
                clsDmsData.DmsMsgbox("Invalid Part No!", vbExclamation, "Part No")
                dms.resetrecord("Part")
                dms.resetrecord("PartDetails")
                dms.Record("PartDetails") = Nothing
                txtPartNo.Focus()
                Exit Sub
            Else
                ' The part is rejected only when both fields 18 and 52 are empty.
                If dms.data("PartDetails", 18) = "" And dms.data("PartDetails", 52) = "" Then
                    clsDmsData.DmsMsgbox("Not a Surchargable Part!", vbExclamation, "Part No")
                    dms.resetrecord("Part")
                    dms.resetrecord("PartDetails")
                    dms.Record("PartDetails") = Nothing
                    txtPartNo.Focus()
                    Exit Sub
                End If
            End If
            ' Field 52 becomes Part field 2, which Add shows in the grid's Qty column.
            dms.data("Part", 2) = dms.data("PartDetails", 52)

            Me.AcceptButton = btnAdd
            txtQty.Focus()

        Catch ex As Exception
            WriteDiagnostics("frmPartsOldUnitReturnsStockAdj_txtPartNo_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            dms.data("Part", 3) = CStr(dmsuser.BranchNo)
            dms.data("Part", 4) = dmsuser.StaffNo
            dms.data("Part", 5) = _StockCheckNo
            dms.data("Part", 6) = _BatchNo
            dms.CreateRecordOnly("Result")
            dms.Record("Result") = dms.CallProg("WIN.PARTS.OLD.UNIT.STOCK.CHECK", dms.Record("Part"))
            ' These returned numbers are sent back with the next add.
            _StockCheckNo = dms.data("Result", 2)
            _BatchNo = dms.data("Result", 3)
            DmsTable1.AddRow(New String() {dms.data("Part", 1), dms.data("PartDetails", 3), dms.data("Part", 2)}, False, False)
            dms.resetrecord("Part")
            dms.resetrecord("PartDetails")
            txtPartNo.Focus()
            ' After any add, Enter finishes the form instead of adding again.
            Me.AcceptButton = btnComplete

        Catch ex As Exception
            WriteDiagnostics("frmPartsOldUnitReturnsStockAdj_btnAdd_Click - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("Unable to check part: " & ex.Message, vbExclamation, "Part No")
        End Try
    End Sub

    Private Sub frmPartsOldUnitReturnsStockAdj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With DmsTable1
                .Cols = 3
                .ColHeaderDesc(1) = "Part No"
                .ColWidth(1) = 100
                .ColHeaderDesc(2) = "Description"
                .ColWidth(2) = 100
                .ColHeaderDesc(3) = "Qty"
                .ColWidth(3) = 100
                .ColJustification(3) = HorizontalAlignment.Right
            End With
        Catch ex As Exception
            WriteDiagnostics("frmPartsOldUnitReturnsStockAdj_frmPartsOldUnitReturnsStockAdj_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComplete.Click
        ' Nothing is saved here, because each add has already been sent to the server.
        Me.Close()
    End Sub
End Class
