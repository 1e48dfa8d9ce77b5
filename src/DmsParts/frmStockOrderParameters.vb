' Maintains a branch's stock order parameter rows and its franchise lead times. On load it fills
' the franchise table, fetches the parameter grid from the host program for the user's branch, and
' reads a cost turnover record into MinMax. Selecting or creating a grid row copies the grid into
' the OrderParams record and points every edit box at that row; Update writes the ten edited
' fields back to the grid's DataRow, and Delete removes it. Close sends the whole set, plus a
' MinMax value and the branch, to the host program and closes the form only when that call
' succeeds.
Partial Public Class frmStockOrderParameters

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub rptParams_RowSelected(ByVal RowNo As Integer) Handles rptParams.RowSelected
        UpdateRow(RowNo)
    End Sub

    Private Sub UpdateRow(ByVal RowNo As Integer)
        Try
            ' A negative index means no row is selected, so the boxes and tabs are left as they
            ' are.
            If RowNo < 0 Then Exit Sub
            ' The grid index is zero-based and the boxes use a one-based row, so grid row 0
            ' becomes 1; btnUpdate and btnDelete read txtSalesTo.Vmc back and subtract one.
            RowNo += 1
            ' Exporting again before binding makes the boxes show the grid's current values,
            ' including rows added with btnCreate since load.
            dms.ExportDataSetToDynArray(rptParams.DataSource, "OrderParams")
            txtAgeFrom.Vmc = RowNo
            txtAgeTo.Vmc = RowNo
            txtCostFrom.Vmc = RowNo
            txtCostTo.Vmc = RowNo
            txtDescription.Vmc = RowNo
            txtSafetyDays.Vmc = RowNo
            txtSalesFrom.Vmc = RowNo
            txtSalesTo.Vmc = RowNo
            txtTopUpDays.Vmc = RowNo
            txtWeeks.Vmc = RowNo
            ' The update tab exists only while a row is being edited; the other handlers rebuild
            ' the pages without it.
            TabControl1.TabPages.Clear()
            TabControl1.TabPages.Add(tabUpdate)
            TabControl1.TabPages.Add(tabParams)
            TabControl1.TabPages.Add(tabFranchise)
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderParameters_UpdateRow - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            Dim dr As DataRow
            Dim lp As Integer
            dr = rptParams.DataSource.Table.Rows(txtSalesTo.Vmc - 1)
            ' OrderParams fields 1 to 10 map onto DataRow columns 0 to 9, so field 3 of the edited
            ' row lands in column 2.
            For lp = 1 To 10
                dr(lp - 1) = dms.data("OrderParams", lp, txtSalesTo.Vmc)
            Next
            ' Marks the row unchanged, so the edit no longer counts as a pending change in the
            ' table.
            dr.AcceptChanges()
            dr = Nothing
            TabControl1.TabPages.Clear()
            TabControl1.TabPages.Add(tabParams)
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderParameters_btnUpdate_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            dms.ExportDataSetToDynArray(rptParams.DataSource, "OrderParams")
            dms.CreateRecordOnly("Result")
            ' The exported rows are followed by field 11, the MinMax value copied from its field
            ' 11 at load, and field 12, the branch.
            dms.data("OrderParams", 11) = dms.data("MinMax", 1)
            dms.data("OrderParams", 12) = dmsuser.BranchNo
            dms.record("Result") = dms.CallProg("WIN.PARTS.STOCK.ORDER.PARAMS.SET", dms.record("OrderParams"))
            ' A "0" in Result field 1 means the host rejected the set, with its message in field
            ' 2; the form stays open so the edits are not lost.
            If dms.data("Result", 1) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Stock Order Parameters")
                Exit Sub
            End If
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderParameters_btnClose_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmStockOrderParameters_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Removes the row last opened by UpdateRow; the tab reset below sits outside the Try,
            ' so it runs even if the removal fails.
            rptParams.DataSource.Table.Rows.RemoveAt(txtSalesTo.Vmc - 1)
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderParameters_btnDelete_Click - Error: " & ex.Message)
        End Try
        TabControl1.TabPages.Clear()
        TabControl1.TabPages.Add(tabParams)
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Try
            Dim dv As DataView = rptParams.DataSource
            ' The blank row is appended, and the last grid index is passed to UpdateRow so the new
            ' row opens for editing.
            dv.Table.Rows.Add(dv.Table.NewRow())
            UpdateRow(rptParams.Splits(0).Rows.Count - 1)
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderParameters_btnCreate_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub populateFranchise()
        Try
            With tblFranchise
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Franchise"
                .ColWidth(1) = 20
                .ColHeaderDesc(2) = "Lead Time (Days)"
                .ColWidth(2) = 10
                .ColJustification(2) = HorizontalAlignment.Right
                .resizeTable()

                ' Each franchise record gives one table row: its field 1 as the name and field 15
                ' as the lead time.
                Dim cnt As Integer = dms.Dcount("Franchise")
                For i As Integer = 1 To cnt
                    .AddRow(New String() {dms.data("Franchise", 1, i),
                                  dms.data("Franchise", 15, i)}, False, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderParameters_populateFranchise - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblFranchise_RowSelected(RowNo As Integer) Handles tblFranchise.RowSelected
        Try
            Dim ld As String = dms.InputBox("Lead Time (Days)", "Lead Time",
                                            dms.data("Franchise", 15, RowNo))
            ' Input that is not numeric leaves the record unchanged.
            If Not IsNumeric(ld) Then Exit Sub

            ' The franchise record is read for update again before field 15 changes, then written
            ' and the table rebuilt from it.
            dms.createrecord("Franchise", "PROFILE.TABLES", "FRANCHISE", DorleVo.clsDmsData.ReadAction.ReadforUpdateNoAssign)
            dms.data("Franchise", 15, RowNo) = ld
            dms.WriteRecord("Franchise")

            populateFranchise()
        Catch ex As Exception
            WriteDiagnostics("frmStockOrderParameters_tblFranchise_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Async Sub frmStockOrderParameters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.createrecord("Franchise", "PROFILE.TABLES", "FRANCHISE", DorleVo.clsDmsData.ReadAction.ReadforUpdateNoAssign)
            populateFranchise()

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = dmsuser.BranchNo
            ' Awaiting the grid fill means MinMax is read and the tabs reset only after the
            ' parameter rows have arrived.
            Await rptParams.PopulateCallAsync("WIN.PARTS.STOCK.ORDER.PARAMS.GET", dms.record("tmp"), False)

            dms.createrecord("MinMax", "PROFILE.TABLES", "COST.TURNOVER." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.ReadforUpdateNoAssign)
            ' Field 1 takes the value of field 11, which btnClose later sends as OrderParams field
            ' 11.
            dms.datanumeric("MinMax", 1) = dms.datanumeric("MinMax", 11)
            TabControl1.TabPages.Clear()
            TabControl1.TabPages.Add(tabParams)
            TabControl1.TabPages.Add(tabFranchise)

        Catch ex As Exception
            WriteDiagnostics("frmStockOrderParameters_frmStockOrderParameters_Load - Error: " & ex.Message)
        End Try
    End Sub

End Class
