''' <summary>
''' Lets a user choose which stock-list fields appear in four separate lists for the user's branch,
''' and in what order, then saves that choice. On load, the configuration is fetched from a host
''' program into the "Fields" record. Attribute 1 of that record holds every field description,
''' indexed by field number. Attributes 2 to 5 hold the chosen field numbers, in display order, for
''' the Sp, Sm, Va and Px lists. Each list has an available grid and a selected grid; add, remove
''' and move actions change the record first and then call Populate, which rebuilds all eight grids
''' from the record, so the record is the real state and the grids only mirror it.
''' </summary>
Public Class frmMaintStockList
    Inherits TalvoTia.frmDmsBase
    Private dsSalesperson As New DataSet
    Private dsSalesManager As New DataSet
    Private dsVehicleAdmin As New DataSet
    Private dsPartExchange As New DataSet
    Private dtSalesperson As DataTable
    Private dtSalesManager As DataTable
    Private dtVehicleAdmin As DataTable
    Private dtPartExchange As DataTable
    ''' <summary>
    ''' These hold the last clicked row in each grid, counted from 1, as the move-up guard's test
    ''' against 1 shows. They are set by the RowClick handlers and read by the add, remove and move
    ''' buttons. Populate does not reset them when it rebuilds the grids.
    ''' </summary>
    Private spAvailableCurrentRow As Integer
    Private spSelectedCurrentRow As Integer
    Private smAvailableCurrentRow As Integer
    Private smSelectedCurrentRow As Integer
    Private vaAvailableCurrentRow As Integer
    Private vaSelectedCurrentRow As Integer
    Private pxAvailableCurrentRow As Integer
    Private pxSelectedCurrentRow As Integer

    ''' <summary>
    ''' BuildDataSets has its own handler, so a failed fetch is logged there and the form still
    ''' opens, with whatever the grids then hold.
    ''' </summary>
    Private Sub frmMaintStockList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call BuildDataSets()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.frmMaintStockList_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Fetches the whole configuration in one call and then fills the grids. Every later edit works
    ''' on the "Fields" record this creates, so it must run before any grid handler does anything
    ''' useful.
    ''' </summary>
    Private Sub BuildDataSets()
        Try
            dms.CreateRecordOnly("Fields")
            dms.CreateRecordOnly("tmp")
            ' The branch number goes into attribute 1 of a scratch record, which is the only
            ' argument passed to the fetch program.
            dms.data("tmp", 1, 0, 0) = dmsUser.BranchNo
            ' The returned record replaces "Fields" as a whole, so any earlier edits held in it
            ' are discarded.
            dms.record("Fields") = dms.CallProg("WIN.VEHICLE.STOCKLIST.CONFIG.GET", dms.record("tmp"))
            Call Populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.BuildDataSets - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Each grid pair is tied to one attribute of "Fields": Sp to 2, Sm to 3, Va to 4 and Px to 5.
    ''' All four pairs are rebuilt even when only one changed, so a change made only to a grid and
    ''' not to the record is lost on the next call.
    ''' </summary>
    Private Sub Populate()
        Try
            Call SetupTable(tblSpAvailableFields, tblSpSelectedFields, 2)
            Call SetupTable(tblSmAvailableFields, tblSmSelectedFields, 3)
            Call SetupTable(tblVaAvailableFields, tblVaSelectedFields, 4)
            Call SetupTable(tblPxAvailableFields, tblPxSelectedFields, 5)

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Clears both grids and refills them from attribute 1 and attribute Amc. A field number found
    ''' in attribute Amc goes to the selected grid, at the row equal to its position there; every
    ''' other field that has a description goes to the available grid.
    ''' </summary>
    Private Sub SetupTable(ByVal tblAvailable As DorleVo.DmsTable, ByVal tblSelected As DorleVo.DmsTable, ByVal Amc As Integer)
        Try
            With tblAvailable
                .ClearTable()
                ' Column 1 carries the field number at zero width, so the user sees only the
                ' description while the handlers can still read the number back.
                .Cols = 2
                .ColHeaderDesc(1) = "#"
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Field Description"
                .ColWidth(2) = 100
                .resizeTable()
            End With

            With tblSelected
                .ClearTable()
                ' The selected grid adds a hidden Sort column, which holds the value's position in
                ' attribute Amc. RemoveField and SwapFields use that position to find the value to
                ' change.
                .Cols = 3
                .ColHeaderDesc(1) = "#"
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Sort"
                .ColWidth(2) = 0
                .ColHeaderDesc(3) = "Field Description"
                .ColWidth(3) = 100
                .resizeTable()
            End With

            ' The count of values in attribute 1 is the highest field number scanned, since field
            ' numbers are positions in that attribute.
            Dim Avail As Integer = dms.Dcount("Fields", 1, 0)
            ' Blank rows are made first, one per chosen value, because the scan below walks field
            ' numbers in ascending order, not in display order. For example, if attribute Amc
            ' holds 7 then 2, two blank rows are made; field 2 fills row 2 and field 7 later fills
            ' row 1.
            For scount As Integer = 1 To dms.Dcount("Fields", Amc, 0)
                tblSelected.AddRow(New String() {"0", "0", ""}, False, False)
            Next

            For count As Integer = 1 To Avail
                ' Locate gives the 1-based position of this field number within attribute Amc, or
                ' 0 when the field is not chosen for this list.
                Dim Found As Integer = dms.Locate("Fields", count, Amc, 0)
                If Found = 0 Then
                    ' Unchosen fields with an empty description are left out, so gaps in attribute
                    ' 1 never show as blank choices.
                    If dms.data("Fields", 1, count, 0) <> "" Then
                        tblAvailable.AddRow(New String() {count, dms.data("Fields", 1, count, 0)}, False, False)
                    End If
                Else
                    ' The row is picked by the found position, which keeps the grid in the same
                    ' order as attribute Amc.
                    tblSelected.data(Found, 1, 1) = count
                    tblSelected.data(Found, 2, 1) = Found 'With bit pushing we will not need to 
                    ' change the following lines - being sorted automatically
                    tblSelected.data(Found, 3, 1) = dms.data("Fields", 1, count, 0)
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.SetupTable - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Appends the field number from the chosen available row to the end of attribute Amc, so a
    ''' newly added field always starts at the bottom of the selected list. The grids are then
    ''' rebuilt from the record.
    ''' </summary>
    Private Sub AddField(ByVal tblAvailable As DorleVo.DmsTable, ByVal tblSelected As DorleVo.DmsTable, ByVal RowNo As Integer, ByVal Amc As Integer)
        Try
            ' Appending at one past the current count never overwrites an existing choice; with
            ' three values chosen, the new one becomes value 4.
            Dim newRowNo As Integer = dms.Dcount("Fields", Amc, 0) + 1
            'Add entry to list
            dms.data("Fields", Amc, newRowNo, 0) = tblAvailable.data(RowNo, 1, 1)
            tblAvailable.DeleteRow(RowNo)
            ' After the delete, the remembered available row number may point at a different
            ' field, so the add button stays off until a new row click sets it again.
            Select Case Amc
                Case 2
                    btnSpAddField.Enabled = False
                Case 3
                    btnSmAddField.Enabled = False
                Case 4
                    btnVaAddField.Enabled = False
                Case 5
                    btnPxAddField.Enabled = False
            End Select
            Dim listref As Integer
            ' A value that starts with "U" is mapped to a description position by dropping the
            ' letter and adding 399; for example, "U3" gives 402. Any other value is used as the
            ' position directly.
            If dms.data("Fields", Amc, newRowNo, 0).StartsWith("U") Then
                listref = dms.data("Fields", Amc, newRowNo, 0).Remove(0, 1) + 399
            Else
                listref = dms.datanumeric("Fields", Amc, newRowNo, 0)
            End If
            ' This row only lasts until the Populate call below, which clears the grid and
            ' rebuilds it from the record.
            tblSelected.AddRow(New String() {dms.data("Fields", Amc, newRowNo, 0), newRowNo, dms.data("Fields", 1, listref, 0)}, False, False)

            Populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.AddField - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Moves a chosen field back to the available grid and deletes its value from attribute Amc,
    ''' using the hidden Sort column to find the position.
    ''' </summary>
    Private Sub RemoveField(ByVal tblAvailable As DorleVo.DmsTable, ByVal tblSelected As DorleVo.DmsTable, ByVal RowNo As Integer, ByVal Amc As Integer)
        Try
            Dim listRef As Integer = tblSelected.data(RowNo, 2, 1)
            Dim Avail As Integer = tblSelected.data(RowNo, 1, 1)
            Dim Desc As String = tblSelected.data(RowNo, 3, 1)
            tblAvailable.AddRow(New String() {Avail, Desc}, False, False)
            ' Deleting a value shifts every later value in attribute Amc up by one position. The
            ' Populate call below renumbers the Sort column to match; without it, a second remove
            ' would delete the wrong value.
            dms.Delete("Fields", Amc, listRef, 0)
            tblSelected.DeleteRow(RowNo)
            Populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.RemoveField - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Moves a field up or down by exchanging the field numbers held at two positions of attribute
    ''' amc, while the positions stay where they are. For example, if positions 2 and 3 hold fields
    ''' 7 and 4, afterwards position 2 holds 4 and position 3 holds 7.
    ''' </summary>
    Private Sub SwapFields(ByVal tblAvailable As DorleVo.DmsTable, ByVal tblSelected As DorleVo.DmsTable, ByRef Row1 As Integer, ByVal row2 As Integer, ByVal amc As Integer)
        Try
            'B & A swap
            Dim ListRef1 As Integer = tblSelected.data(Row1, 2, 1)
            Dim ListRef2 As Integer = tblSelected.data(row2, 2, 1)
            Dim Avail1 As Integer = tblSelected.data(Row1, 1, 1)
            Dim Avail2 As Integer = tblSelected.data(row2, 1, 1)
            dms.data("Fields", amc, ListRef1, 0) = Avail2 'created a temporary data invalidity, which will now be resolved
            dms.data("Fields", amc, ListRef2, 0) = Avail1
            ' The grid is updated to match the record, with descriptions looked up again in
            ' attribute 1 by the swapped field numbers.
            tblSelected.data(Row1, 1, 1) = Avail2
            tblSelected.data(row2, 1, 1) = Avail1
            tblSelected.data(Row1, 3, 1) = dms.data("Fields", 1, Avail2, 0)
            tblSelected.data(row2, 3, 1) = dms.data("Fields", 1, Avail1, 0)
            ' Row1 is passed by reference, so the caller's remembered row follows the moved field;
            ' pressing move up again keeps moving the same field rather than the one that took its
            ' place.
            Row1 = row2
            Populate()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.SwapFields - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting an available row adds it at once, without going through the add button.
    ''' </summary>
    Private Sub tblSpAvailableFields_RowSelected(ByVal RowNo As Integer) Handles tblSpAvailableFields.RowSelected
        Try
            AddField(tblSpAvailableFields, tblSpSelectedFields, RowNo, 2)

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblSpAvailableFields_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSpAddField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpAddField.Click
        Try
            AddField(tblSpAvailableFields, tblSpSelectedFields, spAvailableCurrentRow, 2)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnSpAddField_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A click only remembers the row and turns on the add button; the add itself happens in
    ''' btnSpAddField_Click.
    ''' </summary>
    Private Sub tblSpAvailableFields_RowClick(ByVal RowNo As Integer) Handles tblSpAvailableFields.RowClick
        Try
            spAvailableCurrentRow = RowNo
            btnSpAddField.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblSpAvailableFields_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Remove and both move buttons are turned on together, because each of them acts on the row
    ''' remembered here.
    ''' </summary>
    Private Sub tblSpSelectedFields_RowClick(ByVal RowNo As Integer) Handles tblSpSelectedFields.RowClick
        Try
            spSelectedCurrentRow = RowNo
            btnSpRemoveField.Enabled = True
            btnSpMoveDown.Enabled = True
            btnSpMoveUp.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblSpSelectedFields_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting a chosen row removes it at once, the same as the remove button does.
    ''' </summary>
    Private Sub tblSpSelectedFields_RowSelected(ByVal RowNo As Integer) Handles tblSpSelectedFields.RowSelected
        Try
            RemoveField(tblSpAvailableFields, tblSpSelectedFields, RowNo, 2)

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblSpSelectedFields_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSpRemoveField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpRemoveField.Click
        RemoveField(tblSpAvailableFields, tblSpSelectedFields, spSelectedCurrentRow, 2)
    End Sub

    ''' <summary>
    ''' Row 1 is already at the top, so the swap with row 0 is skipped.
    ''' </summary>
    Private Sub btnSpMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpMoveUp.Click
        Try
            If spSelectedCurrentRow = 1 Then Exit Sub
            Call SwapFields(tblSpAvailableFields, tblSpSelectedFields, spSelectedCurrentRow, spSelectedCurrentRow - 1, 2)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnSpMoveUp_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The last row cannot move down, so nothing happens when the remembered row equals the grid's
    ''' row count.
    ''' </summary>
    Private Sub btnSpMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpMoveDown.Click
        Try
            If spSelectedCurrentRow = tblSpSelectedFields.RowCount Then Exit Sub
            Call SwapFields(tblSpAvailableFields, tblSpSelectedFields, spSelectedCurrentRow, spSelectedCurrentRow + 1, 2)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnSpMoveDown_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The Sm handlers below mirror the Sp ones but work on attribute 3.
    ''' </summary>
    Private Sub tblSmAvailableFields_RowSelected(ByVal RowNo As Integer) Handles tblSmAvailableFields.RowSelected
        Try
            AddField(tblSmAvailableFields, tblSmSelectedFields, RowNo, 3)

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblSmAvailableFields_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSmAddField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmAddField.Click
        Try
            AddField(tblSmAvailableFields, tblSmSelectedFields, smAvailableCurrentRow, 3)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnSmAddField_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblSmAvailableFields_RowClick(ByVal RowNo As Integer) Handles tblSmAvailableFields.RowClick
        Try
            smAvailableCurrentRow = RowNo
            btnSmAddField.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblSmAvailableFields_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblSmSelectedFields_RowClick(ByVal RowNo As Integer) Handles tblSmSelectedFields.RowClick
        Try
            smSelectedCurrentRow = RowNo
            btnSmRemoveField.Enabled = True
            btnSmMoveDown.Enabled = True
            btnSmMoveUp.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblSmSelectedFields_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblSmSelectedFields_RowSelected(ByVal RowNo As Integer) Handles tblSmSelectedFields.RowSelected
        Try
            RemoveField(tblSmAvailableFields, tblSmSelectedFields, RowNo, 3)

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblSmSelectedFields_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSmRemoveField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmRemoveField.Click
        Try
            RemoveField(tblSmAvailableFields, tblSmSelectedFields, smSelectedCurrentRow, 3)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnSmRemoveField_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSmMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmMoveUp.Click
        Try
            If smSelectedCurrentRow = 1 Then Exit Sub
            Call SwapFields(tblSmAvailableFields, tblSmSelectedFields, smSelectedCurrentRow, smSelectedCurrentRow - 1, 3)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnSmMoveUp_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' At the last row, a move down is skipped, as in the Sp list.
    ''' </summary>
    Private Sub btnSmMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmMoveDown.Click
        Try
            If smSelectedCurrentRow = tblSmSelectedFields.RowCount Then Exit Sub
            Call SwapFields(tblSmAvailableFields, tblSmSelectedFields, smSelectedCurrentRow, smSelectedCurrentRow + 1, 3)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnSmMoveDown_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The Va handlers below work on attribute 4 in the same way.
    ''' </summary>
    Private Sub tblvaAvailableFields_RowSelected(ByVal RowNo As Integer) Handles tblVaAvailableFields.RowSelected
        Try
            AddField(tblVaAvailableFields, tblVaSelectedFields, RowNo, 4)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblvaAvailableFields_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnvaAddField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVaAddField.Click
        Try
            AddField(tblVaAvailableFields, tblVaSelectedFields, vaAvailableCurrentRow, 4)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnvaAddField_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblvaAvailableFields_RowClick(ByVal RowNo As Integer) Handles tblVaAvailableFields.RowClick
        Try
            vaAvailableCurrentRow = RowNo
            btnVaAddField.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblvaAvailableFields_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblvaSelectedFields_RowClick(ByVal RowNo As Integer) Handles tblVaSelectedFields.RowClick
        Try
            vaSelectedCurrentRow = RowNo
            btnVaRemoveField.Enabled = True
            btnVaMoveDown.Enabled = True
            btnVaMoveUp.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblvaSelectedFields_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblvaSelectedFields_RowSelected(ByVal RowNo As Integer) Handles tblVaSelectedFields.RowSelected
        Try
            RemoveField(tblVaAvailableFields, tblVaSelectedFields, RowNo, 4)

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblvaSelectedFields_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnvaRemoveField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVaRemoveField.Click
        Try
            RemoveField(tblVaAvailableFields, tblVaSelectedFields, vaSelectedCurrentRow, 4)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnvaRemoveField_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnvaMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVaMoveUp.Click
        Try
            If vaSelectedCurrentRow = 1 Then Exit Sub
            Call SwapFields(tblVaAvailableFields, tblVaSelectedFields, vaSelectedCurrentRow, vaSelectedCurrentRow - 1, 4)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnvaMoveUp_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnvaMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVaMoveDown.Click
        Try
            ' Row count is read from the selected grid, which Populate has rebuilt to one row per
            ' value in attribute 4.
            If vaSelectedCurrentRow = tblVaSelectedFields.RowCount Then Exit Sub
            Call SwapFields(tblVaAvailableFields, tblVaSelectedFields, vaSelectedCurrentRow, vaSelectedCurrentRow + 1, 4)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnvaMoveDown_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the whole "Fields" record back through the set program, with all four lists and the
    ''' descriptions, and closes the form only if that call does not throw. On an error the form
    ''' stays open with the edits still in the record.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            dms.CallProg("WIN.VEHICLE.STOCKLIST.CONFIG.SET", dms.record("Fields"))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnSave_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The Px handlers below work on attribute 5 in the same way.
    ''' </summary>
    Private Sub tblpxAvailableFields_RowSelected(ByVal RowNo As Integer) Handles tblPxAvailableFields.RowSelected
        Try
            AddField(tblPxAvailableFields, tblPxSelectedFields, RowNo, 5)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblpxAvailableFields_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnpxAddField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPxAddField.Click
        Try
            AddField(tblPxAvailableFields, tblPxSelectedFields, pxAvailableCurrentRow, 5)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnpxAddField_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Remembers the available Px row and turns on its add button, as for the other lists.
    ''' </summary>
    Private Sub tblpxApxilableFields_RowClick(ByVal RowNo As Integer) Handles tblPxAvailableFields.RowClick
        Try
            pxAvailableCurrentRow = RowNo
            btnPxAddField.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblpxApxilableFields_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblpxSelectedFields_RowClick(ByVal RowNo As Integer) Handles tblPxSelectedFields.RowClick
        Try
            pxSelectedCurrentRow = RowNo
            btnPxRemoveField.Enabled = True
            btnPxMoveDown.Enabled = True
            btnPxMoveUp.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblpxSelectedFields_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblpxSelectedFields_RowSelected(ByVal RowNo As Integer) Handles tblPxSelectedFields.RowSelected
        Try
            RemoveField(tblPxAvailableFields, tblPxSelectedFields, RowNo, 5)

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.tblpxSelectedFields_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnpxRemoveField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPxRemoveField.Click
        Try
            RemoveField(tblPxAvailableFields, tblPxSelectedFields, pxSelectedCurrentRow, 5)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnpxRemoveField_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Row 1 cannot move higher, so the swap is skipped there.
    ''' </summary>
    Private Sub btnpxMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPxMoveUp.Click
        Try
            If pxSelectedCurrentRow = 1 Then Exit Sub
            Call SwapFields(tblPxAvailableFields, tblPxSelectedFields, pxSelectedCurrentRow, pxSelectedCurrentRow - 1, 5)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnpxMoveUp_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A move down from the last Px row is skipped, since there is no row below to swap with.
    ''' </summary>
    Private Sub btnpxMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPxMoveDown.Click
        Try
            If pxSelectedCurrentRow = tblPxSelectedFields.RowCount Then Exit Sub
            Call SwapFields(tblPxAvailableFields, tblPxSelectedFields, pxSelectedCurrentRow, pxSelectedCurrentRow + 1, 5)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintStockList.btnpxMoveDown_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
