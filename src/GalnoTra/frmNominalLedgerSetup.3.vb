' Event handlers and loaders for the nominal ledger setup screen, working on named in-memory
' records held by the shared dms object. Most edits follow one path: change a field of a named
' record, save it or pass it to a server program through CallProg, then call the matching populate
' routine so the grid shows the stored state. The trial balance handlers share the "TBSetup"
' record, and each change calls TrialBalanceSetupUpdate before TrialBalanceSetupPopulate. Errors
' in most handlers are caught and sent to WriteDiagnostics or a message box rather than raised.
Imports DevExpress.XtraEditors

Partial Public Class frmNominalLedgerSetup
    Inherits TalvoTia.frmDmsBase

    Private Sub btnAddAuthoriser_Click(sender As Object, e As EventArgs) Handles btnAddAuthoriser.Click
        Try
            ' The entered description is written as given, so cancelling the prompt still goes on
            ' to create and save an entry.
            Dim SearchText = dms.InputBox("Description", "New Purchase Order Authoriser", "")

            ' The record is tied to the PURCHASE.ORDER.AUTHORISERS key in PROFILE.TABLES, and
            ' WriteRecord saves it back under that key.
            dms.createrecord("PurchaseOrderAuthoriser", "PROFILE.TABLES", "PURCHASE.ORDER.AUTHORISERS")
            dms.data("PurchaseOrderAuthoriser", 1, -1) = SearchText

            dms.WriteRecord("PurchaseOrderAuthoriser")
            populatePurchaseOrderDetails()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnAddAuthoriser_Click() - Error: " & ex.Message)
        End Try

    End Sub


    Private Sub btnAddTbSetupFranchise_Click(sender As Object, e As EventArgs) Handles btnAddTbSetupFranchise.Click
        Try
            ' The chosen franchise goes into field 2 of TBSetup, and the update call stores it
            ' before the repopulate reads it back.
            dms.data("TBSetup", 2, -1) = dms.PopupTableSelector("Franchise", "FRANCHISE")
            TrialBalanceSetupUpdate()
            TrialBalanceSetupPopulate()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnAddTbSetupFranchise_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnTBSetupSave_Click(sender As Object, e As EventArgs) Handles btnTBSetupSave.Click
        ' The wait message is shown before the Try, and the Finally clears it, so it goes away
        ' even when the update or the rebuild throws.
        dms.PleaseWait("Rebuilding Nominal")
        Try
            ' The setup is saved first so the rebuild program works from the current franchise and
            ' make lists.
            TrialBalanceSetupUpdate()
            dms.CreateRecordOnly("Crap")
            dms.data("Crap", 1) = "Crap"
            ' The rebuild program gets a scratch record whose only field is 1.
            dms.CallProg("WIN.REBUILD.NOMINAL.LEDGER.MAIN", dms.record("Crap"))
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnTBSetupSave_Click() - Error: " & ex.Message)
        Finally
            dms.PleaseWaitClear()
        End Try
    End Sub

    Private Sub btnTbSetupMakesAdd_Click(sender As Object, e As EventArgs) Handles btnTbSetupMakesAdd.Click
        Try
            ' Makes are added to field 4 of TBSetup, the field that tblTbSetupMakes deletes from.
            dms.data("TBSetup", 4, -1) = dms.PopupTableSelector("Make", "MAKES", , , "MODEL.DATA")
            TrialBalanceSetupUpdate()
            TrialBalanceSetupPopulate()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnTbSetupMakesAdd_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblTbSetupParts_RowSelected(RowNo As Integer) Handles tblTbSetupParts.RowSelected
        Try
            ' Selecting a row removes the value at that position from field 2 of TBSetup, the same
            ' field franchises are added to, with no prompt.
            dms.Delete("TBSetup", 2, RowNo)
            TrialBalanceSetupUpdate()
            TrialBalanceSetupPopulate()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.tblTbSetupParts_RowSelected() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblTbSetupMakes_RowSelected(RowNo As Integer) Handles tblTbSetupMakes.RowSelected
        Try
            dms.Delete("TBSetup", 4, RowNo)
            TrialBalanceSetupUpdate()
            TrialBalanceSetupPopulate()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.tblTbSetupMakes_RowSelected() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Try
            rptShortcuts.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnExport_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblTransactionReportDisplayedColumns_RowSelected(RowNo As Integer) Handles tblTransactionReportDisplayedColumns.RowSelected
        Try
            ' Fields 2, 3 and 4 are removed at the same position so the parallel column lists stay
            ' aligned; removing row 3 drops the third value from each of them.
            dms.Delete("TranReport", 2, RowNo)
            dms.Delete("TranReport", 3, RowNo)
            dms.Delete("TranReport", 4, RowNo)
            PopulateTransactionReport()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.tblTransactionReportDisplayedColumns_RowSelected() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnExportNominalCodes_Click(sender As Object, e As EventArgs) Handles btnExportNominalCodes.Click
        Try
            rptNominalCodes.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnExportNominlaCodes_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tableMakes_RowSelected(RowNo As Integer) Handles tableMakes.RowSelected
        Try
            ' The scratch record carries the make code from column 1 of the selected row, and the
            ' model grid is refilled for that make.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = tableMakes.data(RowNo, 1)

            tableModels.PopulateCall("WIN.MODEL.REPORT", dms.record("tmp"))
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.tableMakes_RowSelected() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnExportModelList_Click(sender As Object, e As EventArgs) Handles btnExportModelList.Click
        Try
            tableModels.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnExportModelList_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblNominalRemap_RowSelected(RowNo As Integer) Handles tblNominalRemap.RowSelected
        Try
            ' Answering No leaves fields 9 and 10 untouched.
            If DorleVo.clsDmsData.DmsMsgbox("Delete Row from Mapping Table?", MsgBoxStyle.YesNo, "Delete Row") = MsgBoxResult.No Then Exit Sub
            ' Fields 9 and 10 are parallel lists, so both lose the same position to keep each
            ' mapping pair together.
            dms.Delete("TBSetup", 9, RowNo)
            dms.Delete("TBSetup", 10, RowNo)
            PopulateReMap()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.tblNominalRemap_RowSelected() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddNominalReMap_Click(sender As Object, e As EventArgs) Handles btnAddNominalReMap.Click
        Try
            ' The dialog works on the current TBSetup record and hands back its tbSetup, which
            ' replaces the form's copy so that PopulateReMap shows the dialog's changes.
            Dim frmNew As New frmNominalLedgerReMapCode(dms.record("TBSetup"))
            frmNew.ShowDialog()
            dms.record("TBSetup") = frmNew.tbSetup
            frmNew.Dispose()
            frmNew = Nothing
            PopulateReMap()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnAddNominalReMap_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddSlCategory_Click(sender As Object, e As EventArgs) Handles btnAddSlCategory.Click
        Try
            Dim SearchText = dms.InputBox("New Category", "Sales Ledger Category", "")
            dms.createrecord("SlCat", "PROFILE.TABLES", "SL.NOMINAL.CATEGORY")
            ' The new category goes after the last value of field 1: with 3 categories stored, it
            ' is written to position 4.
            Dim SlCatNo = dms.Dcount("SlCat", 1) + 1

            dms.data("SlCat", 1, SlCatNo) = SearchText

            dms.WriteRecord("SlCat")

            populateSlCategories()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnAddSlCategory_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPlCategoryAdd_Click(sender As Object, e As EventArgs) Handles btnPlCategoryAdd.Click
        Try
            Dim SearchText = dms.InputBox("New Category", "Purchase Ledger Category", "")
            dms.createrecord("PlCat", "PROFILE.TABLES", "PL.NOMINAL.CATEGORY")
            ' The same append rule as sales ledger categories: with 5 stored values the new one
            ' becomes value 6.
            Dim PlCatNo = dms.Dcount("PlCat", 1) + 1

            dms.data("PlCat", 1, PlCatNo) = SearchText

            dms.WriteRecord("PlCat")

            populatePlCategories()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnPlCategoryAdd_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        With OpenFileDialog1
            ' Reset clears any earlier FileName, so a cancelled dialog leaves it empty and the
            ' import below is skipped.
            .Reset()
            .DefaultExt = "csv"
            .Filter = "CSV FILE| *.csv"
            .Multiselect = False
            .Title = "Search for File"
            .ShowHelp = True
            .ShowDialog()
        End With

        If OpenFileDialog1.FileName <> "" Then
            Dim sr As New IO.StreamReader(OpenFileDialog1.FileName)
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("Result")

            ' The whole CSV text is passed as the string value of the scratch record, and the
            ' server program parses it.
            dms.record("tmp").StringVal = sr.ReadToEnd
            sr.Close()

            dms.record("Result") = dms.CallProg("IMPORT.NOMINAL.SHORTCUTS", dms.record("tmp"))
        End If
    End Sub

    Private Sub tableMakes_RowClick(RowNo As Integer) Handles tableMakes.RowClick
        ' Only row numbers above zero are handled.
        If RowNo > 0 Then
            ' The value in column 0 of the clicked row is kept in _selectedMake and is used later
            ' as the row index into tableMakes.
            _selectedMake = CInt(tableMakes.data(RowNo, 0))
            ' A leading asterisk in column 2 marks a hidden make, so the button offers to
            ' reinstate it rather than remove it.
            If tableMakes.data(RowNo, 2).Substring(0, 1) = "*" Then
                BtnRemoveMake.Text = "Reinstate"
            Else
                BtnRemoveMake.Text = "Remove"

            End If
            BtnRemoveMake.Enabled = True
        End If
    End Sub

    Private Sub BtnRemoveMake_Click(sender As Object, e As EventArgs) Handles BtnRemoveMake.Click
        ' The prompt reuses the button caption, so it reads "remove" or "reinstate" to match the
        ' action.
        If XtraMessageBox.Show($"Are your sure you want to {BtnRemoveMake.Text.ToLower} {tableMakes.data(_selectedMake, 2)}?", "Hold on!", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' The visibility change is sent before PopulateMakes so that the reloaded grid shows
            ' the new state.
            EditMakeVisibility()
            PopulateMakes()
        End If
        ' The button is turned off whether or not the user confirms, so a row must be clicked
        ' again before the next change.
        BtnRemoveMake.Enabled = False
    End Sub

    Private Sub EditMakeVisibility()
        dms.CreateRecordOnly("editMake")
        dms.data("editMake", 1) = tableMakes.data(_selectedMake, 1)
        ' The code sent depends on the caption set by tableMakes_RowClick: "1" when reinstating
        ' and "2" when removing.
        dms.data("editMake", 2) = IIf(BtnRemoveMake.Text = "Reinstate", "1", "2")
        dms.CallProg("WIN.VEHICLE.EDIT.MAKE.VISIBILITY", dms.record("editMake"))
    End Sub

    Private Sub tabNominalReporting_Paint(sender As Object, e As PaintEventArgs) Handles tabNominalReporting.Paint

    End Sub

    Private Sub PopulateBanks()
        Try
            dms.CreateRecordOnly("Banks")
            ' The bank list is filtered by the logged-in user's company number.
            dms.data("Banks", 1) = dmsuser.CompanyNo
            ' The load is not awaited, so PopulateBanks returns before the grid has filled.
            rptBanks.PopulateCallAsync("WIN.NOMINAL.GET.BANKS", dms.record("Banks"))
        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox("Error loading banks: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnAddBank_Click(sender As Object, e As EventArgs) Handles btnAddBank.Click
        Try
            ' An empty account code opens the dialog to add a bank; the list is reloaded only if
            ' the dialog returns OK.
            Dim frm As Form = New frmAddNewBank("", 60)
            frm.ShowDialog()
            If frm.DialogResult = DialogResult.OK Then
                PopulateBanks()
            End If
            frm.Dispose()
        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox("Error adding new bank: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub rptBanks_RowSelected2(rowNo As Integer) Handles rptBanks.RowSelected2
        Try
            Dim accountCode = rptBanks.Item(rowNo, 0)
            Dim nextCheque = rptBanks.Item(rowNo, 1)
            ' Column 0 holds the account code and column 1 the next cheque number. CInt throws if
            ' the cheque value is not numeric, and that error is shown in the message box below.
            Dim frm As New frmAddNewBank(accountCode, CInt(nextCheque))
            frm.ShowDialog()
            If frm.DialogResult = DialogResult.OK Then
                PopulateBanks()
            End If
            frm.Dispose()
        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox("Error selecting bank: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Async Sub PopulateNominalCodes()
        Try

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 2) = "1"
            ' The sort is set only after the awaited load finishes, because the data source is not
            ' ready until then.
            Await rptNominalCodes.PopulateCallAsync("WIN.NOM.CODE.LOOKUP", dms.record("tmp"))
            rptNominalCodes.DataSource.Sort = "Code"

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.PopulateNominalCodes() - Error: " & ex.Message)

        End Try
    End Sub

    Private Async Sub PopulateShortCuts()
        Try
            dms.CreateRecordOnly("tmp")
            ' Shortcuts are loaded for the user's company and then sorted by description once the
            ' awaited call returns.
            dms.data("tmp", 1) = dmsuser.CompanyNo
            dms.data("tmp", 2) = "1"
            Await rptShortcuts.PopulateCallAsync("WIN.NOMINAL.SHORTCUT.LIST", dms.record("tmp"))
            rptShortcuts.DataSource.Sort = "Description"

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.PopulateShortCuts() - Error: " & ex.Message)

        End Try
    End Sub

End Class
