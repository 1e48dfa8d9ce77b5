' Maintains the branch's finance company list, held in one parameter record that is loaded into
' the "FinCo" buffer on load and shown in a grid. Each edit (add, delete, reopening a customer)
' changes the buffer and then calls updateData, which stamps the branch into field 16, sends the
' record through the server update program, stores the returned record and rebuilds the grid.
' Closing the form sends the record once more. _CurrentRow, set by a row click, links the grid to
' the delete and rates actions.
Imports DorleVo
Imports TalvoTia.frmDmsBase
Imports JalriTo

Public Class frmMaintFinanceCo
    Dim _CurrentRow As Integer

    Private Sub frmMaintFinanceCo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The key ends in the user's branch number, so each branch keeps its own list.
            dms.createrecord("FinCo", "PARAMETERS", "SALES.FINANCE.COMPANIES." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)
            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintFinanceCo.frmMaintFinanceCo_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PopulateData()
        Try
            Dim iCnt As Integer
            Dim iRecordNo As Integer

            ' The row count comes from field 1 (names), so ids in field 3 without a name do not
            ' produce a row.
            iRecordNo = dms.get_Dcount("FinCo", 1, 0)

            With DmsTable1
                .ClearTable()

                .Cols = 3
                .ColHeaderDesc(1) = "#"
                ' A zero width hides the id column, but its value can still be read from column 1
                ' by the row handlers.
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Name"
                .ColWidth(2) = 100
                .ColHeaderDesc(3) = "Post Code"
                .ColWidth(3) = 80

                .resizeTable()

                ' Grid row N is built from value position N, which lets the delete handler use the
                ' row number directly as the value position.
                For iCnt = 1 To iRecordNo
                    .AddRow(New String(2) {dms.get_data("FinCo", 3, iCnt, 0), dms.get_data("FinCo", 1, iCnt, 0), dms.get_data("FinCo", 2, iCnt, 0)}, False, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintFinanceCo.PopulateData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Hide()
            Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintFinanceCo.btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmMaintFinanceCo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            Hide()
            ' The form is hidden before the server call, so a slow update is not shown on screen.
            updateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintFinanceCo.frmMaintFinanceCo_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub updateData()
        Try
            dms.set_data("FinCo", 16, 0, 0, dmsuser.BranchNo)
            ' The returned record replaces the buffer, so later edits start from whatever the
            ' server program produced.
            dms.set_record("FinCo", dms.CallProg("WIN.VEHICLES.PARAMETERS.UPDATE.FINCO", dms.get_record("FinCo")))
            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintFinanceCo.updateData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            Dim oCustomer As New JalriTo.Customer
            oCustomer.CustomerId = DmsTable1.get_data(RowNo, 1, 1)
            ' Shows the company's customer record, then resends and reloads the list.
            Call oCustomer.DisplayCustomer(False)
            updateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintFinanceCo.DmsTable1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            Dim oCustomer As New JalriTo.Customer
            oCustomer.SearchCustomer("")

            Dim nCnt As Integer
            ' The id is appended one past the count of names; with 4 companies it goes into
            ' position 5 of field 3, and the grid shows it only after updateData reloads the
            ' record.
            nCnt = dms.get_Dcount("FinCo", 1, 0) + 1

            dms.set_data("FinCo", 3, nCnt, 0, oCustomer.CustomerId)

            updateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintFinanceCo.btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            ' A row number of 0 means no selection, and the delete handler checks for it.
            _CurrentRow = RowNo
            btnDelete.Enabled = True
            btnRates.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintFinanceCo.DmsTable1_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If _CurrentRow = 0 Then
                Exit Sub
            End If

            Dim nCnt As Integer
            ' Removes the selected position from each field up to the count returned for position
            ' 0. With row 2 selected, the second value is removed from every field, so each field
            ' stays lined up.
            For nCnt = 1 To dms.get_Dcount("FinCo", 0, 0)
                dms.Delete("FinCo", nCnt, _CurrentRow, 0)
            Next

            ' The selection is cleared because the rows after it move up by one.
            _CurrentRow = 0
            btnDelete.Enabled = False
            btnRates.Enabled = False

            updateData()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintFinanceCo.btnDelete_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnRates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRates.Click
        Try
            ' The hidden id and the visible name of the selected row are passed to the rates
            ' dialog.
            Dim frmFinRates As New frmMainFinanceRates(DmsTable1.get_data(_CurrentRow, 1, 1), DmsTable1.get_data(_CurrentRow, 2, 1))
            frmFinRates.ShowDialog()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintFinanceCo.btnRates_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
