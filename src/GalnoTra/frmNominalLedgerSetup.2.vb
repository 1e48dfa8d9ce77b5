' Backs a nominal ledger setup form whose tabs each load a stored record through dms, show its
' multivalued fields in tables, and write edits back. On load the form fetches the accounting
' dates, the category lists and the trial balance setup record, whose fields also feed the remap
' table. Purchase order and make data load only when their tabs are chosen. The two report-style
' tabs share one cycle: picking a style number loads its record and locks the picker, add and
' row-select handlers edit the record's parallel value lists in memory and redraw, and save writes
' the record, resets it and unlocks the picker. Most handlers catch errors and send them to
' WriteDiagnostics instead of showing them.
Imports TalvoTia
Imports DevExpress.XtraTab
Imports DorleVo
Partial Public Class frmNominalLedgerSetup
    Inherits TalvoTia.frmDmsBase

#Region "back posting tab"

    ''' <summary>
    ''' The order matters: TrialBalanceSetupPopulate fills the "TBSetup" record that PopulateReMap
    ''' reads next. A single Try covers every call, so an exception that escapes one call skips all
    ''' the calls after it.
    ''' </summary>
    Private Sub frmNominalLedgerPeriodEnd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The key adds the user's company number, so each company has its own accounting dates
            ' record; btnSaveBackPosting_Click writes this same record back.
            dms.createrecord("AccountingDates", "PARAMETERS", "ACCOUNTING.PERIOD.DATES." & dmsuser.CompanyNo)
            PopulateNominalCodes()
            PopulateShortCuts()
            TrialBalanceSetupPopulate()
            Me.PopulateReMap()
            populateSlCategories()
            populatePlCategories()
            PopulateBanks()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup_Load() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the SL category list and shows one row per value in field 1, keeping the stored order;
    ''' an empty field leaves only the header.
    ''' </summary>
    Private Sub populateSlCategories()
        Try
            dms.createrecord("SlCat", "PROFILE.TABLES", "SL.NOMINAL.CATEGORY")
            With tblSlCategories
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 100
                .resizeTable()
                Dim n As Integer = dms.Dcount("SlCat", 1)
                For i As Integer = 1 To n
                    .AddRow(New String() {dms.data("SlCat", 1, i)})
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.populateSlCategories() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as populateSlCategories, but for the PL category list.
    ''' </summary>
    Private Sub populatePlCategories()
        Try
            dms.createrecord("PlCat", "PROFILE.TABLES", "PL.NOMINAL.CATEGORY")
            With tblPlCategories
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 100
                .resizeTable()
                Dim n As Integer = dms.Dcount("PlCat", 1)
                For i As Integer = 1 To n
                    .AddRow(New String() {dms.data("PlCat", 1, i)})
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.populatePlCategories() - Error: " & ex.Message)
        End Try
    End Sub

#Region "switch nominal code tab"

    ''' <summary>
    ''' Reads fields 9 and 10 of "TBSetup" as parallel lists, so row i pairs the from-code and
    ''' to-code at value position i. The count comes from field 9 alone, so extra values in field 10
    ''' are not shown. An empty "TBSetup" gives an empty table.
    ''' </summary>
    Private Sub PopulateReMap()
        Try
            Dim n As Integer = dms.Dcount("TBSetup", 9)
            With tblNominalRemap
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Map From"
                .ColWidth(1) = 50
                .ColHeaderDesc(2) = "Map To"
                .ColWidth(2) = 50
                .resizeTable()
                For i As Integer = 1 To n
                    .AddRow(New String() {dms.data("TBSetup", 9, i), dms.data("TBSetup", 10, i)})
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.populateReMap() - Error: " & ex.Message)
        End Try

    End Sub

#End Region

#Region "trial balance reports tab"

    ''' <summary>
    ''' Fetches the branch's trial balance setup through a server call and fills two tables from its
    ''' paired value lists: fields 2 and 3 hold part numbers and names, and fields 4 and 5 hold make
    ''' numbers and names.
    ''' </summary>
    Private Sub TrialBalanceSetupPopulate()
        Try
            dms.CreateRecordOnly("TBSetup")
            dms.CreateRecordOnly("tmp")
            ' The scratch record "tmp" carries only the branch number as the call's argument; the
            ' returned record replaces "TBSetup" as a whole.
            dms.data("tmp", 1) = dmsuser.BranchNo
            dms.record("TBSetup") = dms.CallProg("WIN.TRIAL.BALANCE.SETUP.GET", dms.record("tmp"))
            Dim n As Integer = dms.Dcount("TBSetup", 2)

            With tblTbSetupParts
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "#"
                ' A width of 0 hides the number column but keeps the value in the row.
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Franchise"
                .ColWidth(2) = 200
                .resizeTable()
                For i As Integer = 1 To n
                    .AddRow(New String() {dms.data("TBSetup", 2, i), dms.data("TBSetup", 3, i)})
                Next
            End With

            Dim n1 As Integer = dms.Dcount("TBSetup", 4)

            With tblTbSetupMakes
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "#"
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Makes"
                .ColWidth(2) = 200
                .resizeTable()
                For i As Integer = 1 To n1
                    .AddRow(New String() {dms.data("TBSetup", 4, i), dms.data("TBSetup", 5, i)})
                Next
            End With


        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.TrialBalanceSetupPopulate() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the whole in-memory "TBSetup" record back through the SET call. It has no Try, so a
    ''' failure reaches the caller.
    ''' </summary>
    Private Sub TrialBalanceSetupUpdate()
        dms.CallProg("WIN.TRIAL.BALANCE.SETUP.SET", dms.record("TBSetup"))

    End Sub

#End Region

#End Region

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub btnSaveBackPosting_Click(sender As Object, e As EventArgs) Handles btnSaveBackPosting.Click
        Try
            dms.WriteRecord("AccountingDates")
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnSaveBackPosting_Click() - Error: " & ex.Message)
        End Try
    End Sub

#Region "nominalcodes"

    Private Sub rptNominalCodes_RowSelected(RowNo As Integer) Handles rptNominalCodes.RowSelected
        Try
            ' Column 0 of the selected row is passed to the edit dialog; the list is reloaded
            ' after the dialog closes so any edits show.
            Dim frm As New frmNominalLedgeCodeupdate(rptNominalCodes.Item(RowNo, 0))
            frm.ShowDialog()
            frm.Dispose()
            PopulateNominalCodes()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.rptNominalCodes_RowSelected() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreateNomCode_Click(sender As Object, e As EventArgs) Handles btnCreateNomCode.Click
        Try
            ' With no argument, the same dialog opens to create a new code; the list is then
            ' rebuilt.
            Dim frm As New frmNominalLedgeCodeupdate
            frm.ShowDialog()
            frm.Dispose()
            PopulateNominalCodes()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnCreateNomCode_Click() - Error: " & ex.Message)
        End Try
    End Sub

#End Region


#Region "transaction codes "
    Private Sub rptShortcuts_RowSelected(RowNo As Integer) Handles rptShortcuts.RowSelected
        Try
            ' CInt on column 5 throws if the cell is not numeric; the Catch below logs it and no
            ' dialog opens.
            Dim frm As New frmNominalLedgerShorcutUpdate(CInt(rptShortcuts.Item(RowNo, 5)))
            frm.ShowDialog()
            frm.Dispose()
            PopulateShortCuts()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.rptShortcuts_RowSelected() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            Dim frm As New frmNominalLedgerShorcutUpdate
            frm.ShowDialog()
            frm.Dispose()
            PopulateShortCuts()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnCreate_Click() - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "trial balance report"

    ''' <summary>
    ''' Choosing a style locks the style box and enables save until btnTbSave_Click unlocks it. The
    ''' record key is the fixed prefix followed by field 1 of "ReportNo", so style 2 loads
    ''' "NOMINAL.TRIAL.BALANCE.REPORT.STYLE2".
    ''' </summary>
    Private Sub txtTbReportStyle_DmsChanged() Handles txtTbReportStyle.DmsChanged
        Try
            txtTbReportStyle.Enabled = False
            btnTbSave.Enabled = True
            dms.createrecord("Report", "PROFILE.TABLES", "NOMINAL.TRIAL.BALANCE.REPORT.STYLE" & dms.data("ReportNo", 1))
            PopulateTBReport()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.tctTbReportStyle_DmsChanged() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Redraws both tables from the "Report" record. Field 2 holds column numbers, turned into
    ''' descriptions by NominalLedger, and fields 3 and 4 hold the matching justification and width
    ''' at the same value position. Field 5 lists the sort columns. Rows follow value order, which
    ''' the row-select handlers depend on.
    ''' </summary>
    Public Sub PopulateTBReport()
        Try
            With tblNominalReportDisplayColumns
                Dim iLast1, i1 As Integer
                ' REPORT COLUMN
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200
                .ColHeaderDesc(2) = "Justfication"
                .ColWidth(2) = 80
                .ColHeaderDesc(3) = "Width"
                .ColWidth(3) = 100
                .ColJustification(3) = HorizontalAlignment.Right

                iLast1 = dms.Dcount("Report", 2)
                For i1 = 1 To iLast1
                    ' Width is read with datanumeric and placed in the String array, so it is
                    ' converted to text for display.
                    .AddRow(New String() {NominalLedger.getTBColumnDescription(dms.datanumeric("Report", 2, i1)), dms.data("Report", 3, i1), dms.datanumeric("Report", 4, i1)})
                Next


            End With

            Dim iLast, i As Integer
            With tblTBSortedColumns
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200
                iLast = dms.Dcount("Report", 5)
                For i = 1 To iLast
                    .AddRow(New String() {NominalLedger.getTBColumnDescription(dms.datanumeric("Report", 5, i))})
                Next
            End With

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.PopulateTBReport() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the same position from fields 2, 3 and 4 so the three lists stay aligned. RowNo is
    ''' used directly as the value position, so this relies on table rows matching the stored order
    ''' that PopulateTBReport produces.
    ''' </summary>
    Private Sub tblNominalReportDisplayColumns_RowSelected(RowNo As Integer) Handles tblNominalReportDisplayColumns.RowSelected
        Try
            dms.Delete("Report", 2, RowNo)
            dms.Delete("Report", 3, RowNo)
            dms.Delete("Report", 4, RowNo)
            PopulateTBReport()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.tblNominalReportDisplayColumns_RowSelected() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes one value position from the sort list in field 5, then redraws.
    ''' </summary>
    Private Sub tblTBSortedColumns_RowSelected(RowNo As Integer) Handles tblTBSortedColumns.RowSelected
        Try
            dms.Delete("Report", 5, RowNo)
            PopulateTBReport()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.tblTBSortedColumns_RowSelected() - Error:" & ex.Message)
        End Try
    End Sub

#Region "add column"

    ''' <summary>
    ''' Appends after the last value: if field 2 holds 3 columns, the new column, justification and
    ''' width all go to position 4, so the parallel lists stay aligned. Nothing changes on Cancel,
    ''' and the record is only saved by btnTbSave_Click.
    ''' </summary>
    Private Sub btnTbAddDisplayedColumn_Click(sender As Object, e As EventArgs) Handles btnTbAddDisplayedColumn.Click
        Try
            Dim frm As New frmNominalLedgerTrialBalanceDisplayColumn
            If frm.ShowDialog = DialogResult.OK Then
                Dim i As Integer = dms.Dcount("Report", 2) + 1
                dms.data("Report", 2, i) = frm.ColumnNo
                dms.data("Report", 3, i) = frm.Justification
                dms.data("Report", 4, i) = frm.DataWidth
                PopulateTBReport()
            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnTbAddDisplayedColumn_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnTBAddSortedColumn_Click(sender As Object, e As EventArgs) Handles btnTBAddSortedColumn.Click
        Try
            Dim frm As New frmNominalLedgerTrialBalanceDisplayColumn
            ' SortedOnly limits the picker dialog, and only its ColumnNo is used, appended to
            ' field 5.
            frm.SortedOnly = True
            If frm.ShowDialog = DialogResult.OK Then
                Dim i As Integer = dms.Dcount("Report", 5) + 1
                dms.data("Report", 5, i) = frm.ColumnNo
                PopulateTBReport()
            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnTBAddSortedColumn_Click() - Error: " & ex.Message)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Writes the edited style and then resets "Report" and "ReportNo". RefreshControls redraws the
    ''' bound style box, the tables are cleared, and the picker is unlocked so another style can be
    ''' chosen.
    ''' </summary>
    Private Sub btnTbSave_Click(sender As Object, e As EventArgs) Handles btnTbSave.Click
        Try
            dms.WriteRecord("Report")
            dms.resetrecord("Report")
            dms.resetrecord("ReportNo")
            dms.RefreshControls()
            tblTBSortedColumns.ClearTable()
            tblNominalReportDisplayColumns.ClearTable()
            txtTbReportStyle.Enabled = True
            btnTbSave.Enabled = False
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnTbSave_Click() - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "tranasction report"
    ''' <summary>
    ''' Mirrors txtTbReportStyle_DmsChanged for transaction report styles; the key is the fixed
    ''' prefix followed by field 1 of "TranReportNo".
    ''' </summary>
    Private Sub txtTransactionReport_DmsChanged() Handles txtTransactionReport.DmsChanged
        Try
            txtTransactionReport.Enabled = False
            btnTransactionReportSave.Enabled = True
            dms.createrecord("TranReport", "PROFILE.TABLES", "NOMINAL.TRANSACTION.REPORT.STYLE" & dms.data("TranReportNo", 1))
            PopulateTransactionReport()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.txtTransactionReport_DmsChanged() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same layout as PopulateTBReport. "TranReport" field 2 holds column numbers with
    ''' justification in field 3 and width in field 4. Field 5 holds sort columns and field 6 holds
    ''' subtotal columns, each shown in its own table.
    ''' </summary>
    Public Sub PopulateTransactionReport()
        Try
            With tblTransactionReportDisplayedColumns
                ' REPORT COLUMN
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200
                .ColHeaderDesc(2) = "Justfication"
                .ColWidth(2) = 80
                .ColHeaderDesc(3) = "Width"
                .ColWidth(3) = 100
                .ColJustification(3) = HorizontalAlignment.Right

                Dim iLast, i As Integer
                iLast = dms.Dcount("TranReport", 2)
                For i = 1 To iLast
                    ' A displayed column whose row cannot be built is skipped quietly and the loop
                    ' moves on. The sorted and subtotal loops below have no such guard, so an
                    ' error there ends the whole redraw.
                    Try
                        .AddRow(New String() {NominalLedger.getTransactionReportColumnDescription(dms.datanumeric("TranReport", 2, i)), dms.data("TranReport", 3, i), dms.datanumeric("TranReport", 4, i)})
                    Catch

                    End Try

                Next
            End With

            Dim iLast1, i1 As Integer
            With tblTransactionReportSortedColumns
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200
                iLast1 = dms.Dcount("TranReport", 5)
                For i1 = 1 To iLast1
                    .AddRow(New String() {NominalLedger.getTransactionReportColumnDescription(dms.datanumeric("TranReport", 5, i1))})
                Next
            End With

            Dim iLast2, i2 As Integer
            With tblTransactionReportTotalledColumns
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200
                iLast2 = dms.Dcount("TranReport", 6)
                For i2 = 1 To iLast2
                    .AddRow(New String() {NominalLedger.getTransactionReportColumnDescription(dms.datanumeric("TranReport", 6, i2))})
                Next
            End With

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.PopulateTransactionReport() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the tables before RefreshControls, the reverse of the trial balance save order;
    ''' either way the style is written, then reset, then the picker is re-enabled.
    ''' </summary>
    Private Sub btnTransactionReportSave_Click(sender As Object, e As EventArgs) Handles btnTransactionReportSave.Click
        Try
            dms.WriteRecord("TranReport")
            dms.resetrecord("TranReport")
            dms.resetrecord("TranReportNo")
            tblTransactionReportDisplayedColumns.ClearTable()
            tblTransactionReportSortedColumns.ClearTable()
            tblTransactionReportTotalledColumns.ClearTable()
            dms.RefreshControls()
            txtTransactionReport.Enabled = True
            btnTransactionReportSave.Enabled = False
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnTransactionReportSave_Click() - Error: " & ex.Message)
        End Try
    End Sub

#Region "add columns"
    Private Sub btnTransactionReportAddDisplayedColumn_Click(sender As Object, e As EventArgs) Handles btnTransactionReportAddDisplayedColumn.Click
        Try
            Dim frm As New frmNominalLedgerTransactionDisplayColumn
            If frm.ShowDialog = DialogResult.OK Then
                ' Appends at Dcount + 1 in fields 2, 3 and 4 together, so a report holding 2
                ' columns gets the new one at position 3 in each list.
                Dim i As Integer = dms.Dcount("TranReport", 2) + 1
                dms.data("TranReport", 2, i) = frm.ColumnNo
                dms.data("TranReport", 3, i) = frm.Justification
                dms.data("TranReport", 4, i) = frm.DataWidth
                PopulateTransactionReport()
            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnTransactionReportAddDisplayedColumn_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnTransactionReportAddSortedColumn_Click(sender As Object, e As EventArgs) Handles btnTransactionReportAddSortedColumn.Click
        Try
            Dim frm As New frmNominalLedgerTransactionDisplayColumn
            frm.SortedOnly = True
            If frm.ShowDialog = DialogResult.OK Then
                Dim i As Integer = dms.Dcount("TranReport", 5) + 1
                dms.data("TranReport", 5, i) = frm.ColumnNo
                PopulateTransactionReport()
            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnTransactionReportAddSortedColumn_Click() - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same restricted picker as the sort list, but appends the chosen column to field 6,
    ''' the subtotal list.
    ''' </summary>
    Private Sub btnTransactionReportAddSubTotals_Click(sender As Object, e As EventArgs) Handles btnTransactionReportAddSubTotals.Click
        Try
            Dim frm As New frmNominalLedgerTransactionDisplayColumn
            frm.SortedOnly = True
            If frm.ShowDialog = DialogResult.OK Then
                Dim i As Integer = dms.Dcount("TranReport", 6) + 1
                dms.data("TranReport", 6, i) = frm.ColumnNo
                PopulateTransactionReport()
            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnTransactionReportAddSubTotals_Click() - Error: " & ex.Message)
        End Try
    End Sub
#End Region
#End Region


    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            rptNominalCodes.Heading = "Nominal Code List"
            rptNominalCodes.Print("")
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.btnPrint_Click() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Purchase order and make data load each time their tab is selected, not on form load, so
    ''' returning to a tab fetches the data again.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged
        Try
            If TabControl1.SelectedTabPage Is tabPurchaseOrderConfig Then
                populatePurchaseOrderDetails()
            End If
            If TabControl1.SelectedTabPage Is tabMakeModel Then
                PopulateMakes()
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.TabControl1_SelectedIndexChanged() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Puts fixed text in field 1 of the shared scratch record "tmp" and passes it to the make
    ''' report call, which fills tableMakes directly. There is no Try here; errors reach the
    ''' tab-change handler's Catch.
    ''' </summary>
    Private Sub PopulateMakes()
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = "crap"
        tableMakes.PopulateCall("WIN.MAKE.REPORT", dms.record("tmp"))
    End Sub


#Region "purchase order details"
    ''' <summary>
    ''' Loads two separate profile records and shows field 1 of each as a one-column list. These
    ''' records are loaded again on each visit to the tab.
    ''' </summary>
    Private Sub populatePurchaseOrderDetails()
        Try
            dms.createrecord("PurchaseOrderLevels", "PROFILE.TABLES", "PURCHASE.ORDER.LEVELS")
            With tblPurchaseOrderLevels
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Purchase Order Level"
                .ColWidth(1) = 100
                .resizeTable()
                Dim n As Integer = dms.Dcount("PurchaseOrderLevels", 1)
                For i As Integer = 1 To n
                    .AddRow(New String() {dms.data("PurchaseOrderLevels", 1, i)})
                Next
            End With

            dms.createrecord("PurchaseOrderAuthorisers", "PROFILE.TABLES", "PURCHASE.ORDER.AUTHORISERS")
            With tblPurchaseOrderAuthorisers
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Purchase Order Authorisers"
                .ColWidth(1) = 100
                .resizeTable()
                Dim n As Integer = dms.Dcount("PurchaseOrderAuthorisers", 1)
                For i As Integer = 1 To n
                    .AddRow(New String() {dms.data("PurchaseOrderAuthorisers", 1, i)})
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.populatePurchaseOrderDetails() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles btnAddPurchaseOrderLevels.Click
        Try
            ' The record is reloaded after the input so the new value is added to the stored list,
            ' not to the copy loaded when the tab was shown. It is written at value position -1,
            ' not at a Dcount + 1 position, and then both lists are redrawn.
            Dim strDescription As String = dms.InputBox("Description", "New Purchase Order Level")
            dms.createrecord("PurchaseOrderLevels", "PROFILE.TABLES", "PURCHASE.ORDER.LEVELS")
            dms.data("PurchaseOrderLevels", 1, -1, 0) = strDescription
            dms.WriteRecord("PurchaseOrderLevels")
            populatePurchaseOrderDetails()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.DmsButton1_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblPurchaseOrderLevels_RowSelected(RowNo As Integer) Handles tblPurchaseOrderLevels.RowSelected
        Try
            ' The row number is passed as is to the level setup dialog.
            Dim _ifrm As New GalnoTra.frmPurchaseOrderLevelSetup(RowNo)
            _ifrm.ShowDialog()
            _ifrm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerSetup.tblPurchaseOrderLevels_RowSelected() - Error: " & ex.Message)
        End Try
    End Sub

#End Region


End Class
