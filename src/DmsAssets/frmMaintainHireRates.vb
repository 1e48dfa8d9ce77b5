' Edits a branch's hire rate table and its supplement dates, lists the hire extras for the same
' Id, and keeps a branch-level default deposit record. The deposit record is opened on form load
' and written back whenever one of its bound text boxes updates. btnLoad opens the rate table, VAT
' rates and extra types from the values held in the "Id" record, then fills both rate grids and
' the extras table. Rate and supplement lines are edited in child dialogs against the record's
' string, and the changes stay in memory until btnSave writes "RateTable". Extras are edited in
' their own dialog and re-read afterwards, and deleting an extra writes the "Extras" record at
' once.
Option Explicit On
Imports DorleVo.DmsTable
Imports DorleVo
Public Class frmMaintainHireRates
    ''' <summary>
    ''' Position of the last clicked extras row, used by btnDelete to remove the same position from
    ''' both the table and the "Extras" record.
    ''' </summary>
    Private _CurrentRow As Integer
    ''' <summary>
    ''' Last row clicked in the rates grid. It stays 0 until a row is clicked, and
    ''' btnDeleteLine_Click then does nothing.
    ''' </summary>
    Private _CurrentRatesRow As Integer
    ''' <summary>
    ''' Last row clicked in the supplement grid. It is reset to 0 after each deletion, so a second
    ''' delete needs a new click first.
    ''' </summary>
    Private _CurrentSupplementRatesRow As Integer
    Private Sub frmMaintainHireRates_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The deposit record is per branch and opens here, before any rate table is loaded, so the
        ' deposit can be edited without pressing Load.
        dms.CreateRecord("Deposit", "PARAMETERS", "HIRE.DEFAULT.DEPOSIT." & dmsuser.BranchNo)
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        ' The rate table key joins the first two "Id" values and the branch number, so a different
        ' group or branch opens a separate table.
        dms.CreateRecord("RateTable", "PROFILE.TABLES", "HIRE.RATES." & dms.get_data("Id", 1) & "." & dms.get_data("Id", 2) & "." & dmsuser.BranchNo)
        dms.CreateRecord("VatRates", "PARAMETERS", "VAT.RATES." & dmsuser.CompanyNo)
        ' When the company-specific VAT record has an empty first field, the generic "VAT.RATES"
        ' record is loaded in its place.
        If dms.get_data("VatRates", 1) = "" Then
            dms.CreateRecord("VatRates", "PARAMETERS", "VAT.RATES")
        End If
        dms.CreateRecord("HireExtraTypes", "PROFILE.TABLES", "HIRE.EXTRA.TYPES")

        ' Both populate calls need "RateTable", "VatRates" and "HireExtraTypes" to be open
        ' already, so they must stay after the CreateRecord calls.
        Call populateRates()

        Call populateExtras()

        '#################################################################################
        '## populate manditory information
        '#################################################################################
        If dms.get_data("RateTable", 10) = "" Then dms.set_data("RateTable", 10, , , 5)
        ' Fields 10 to 12 get the defaults 5, 6 and 4 only when they are empty, so values already
        ' saved are never overwritten.
        If dms.get_data("RateTable", 11) = "" Then dms.set_data("RateTable", 11, , , 6)
        If dms.get_data("RateTable", 12) = "" Then dms.set_data("RateTable", 12, , , 4)


        ' Load and the group box are locked until Save, so the key in use cannot change while the
        ' record is held in memory.
        btnLoad.Enabled = False
        btnSave.Enabled = True
        txtGroup.Enabled = False

    End Sub

    Private Sub populateRates()
        ' Builds a separate scratch record because the grids take columns by field number, and the
        ' season fields 16 and 17 must sit beside the per-line charges.
        dms.CreateRecordOnly("RatesViewer")
        dms.set_data("RatesViewer", 16, , , dms.get_data("RateTable", 16))
        dms.set_data("RatesViewer", 17, , , dms.get_data("RateTable", 17))
        ' The number of values in field 1 sets the number of rate lines. Fields 2, 3, 4, 8, 9 and
        ' 13 are copied at the same positions, so the fields must stay aligned per line.
        For lp As Integer = 1 To dms.get_Dcount("RateTable", 1)
            dms.set_data("RatesViewer", 1, lp, , dms.get_datamr2("RateTable", 1, lp))
            dms.set_data("RatesViewer", 2, lp, , dms.get_datamr2("RateTable", 2, lp))
            dms.set_data("RatesViewer", 3, lp, , dms.get_datamr2("RateTable", 3, lp))
            dms.set_data("RatesViewer", 4, lp, , dms.get_datamr2("RateTable", 4, lp))
            dms.set_data("RatesViewer", 8, lp, , dms.get_datamr2("RateTable", 8, lp))
            dms.set_data("RatesViewer", 9, lp, , dms.get_datamr2("RateTable", 9, lp))
            dms.set_data("RatesViewer", 13, lp, , dms.get_datamr2("RateTable", 13, lp))
        Next

        ' Supplement lines are counted from field 18 separately. Field 18 is read as a date and
        ' field 19 is copied at the same position.
        For lp As Integer = 1 To dms.get_Dcount("RateTable", 18)
            dms.set_data("RatesViewer", 18, lp, , dms.get_dataDate("RateTable", 18, lp))
            dms.set_data("RatesViewer", 19, lp, , dms.get_datamr2("RateTable", 19, lp))
        Next
        rptRates.PopulateToDynArray(dms.get_record("RatesViewer"), New Integer() {16, 17, 1, 2, 3, 4, 8, 9, 13}, New String() {"Season Start", _
                                                                                                                      "Season Finish", _
                                                                                                                      "Per Hour", _
                                                                                                                      "Per Day", _
                                                                                                                      "Per Week", _
                                                                                                                      "Per Week (extra Day)", _
                                                                                                                      "Per Month", _
                                                                                                                      "Per Weekend", _
                                                                                                                      "Extra Day (Per Week)"}, _
                       New String() {"20", "20", "R20", "R20", "R20", "R20", "R20", "R20", "R20"})

        rptSupplementRate.PopulateToDynArray(dms.get_record("RatesViewer"), New Integer() {18, 19}, New String() {"Date", _
                                                                                      "Supplement"}, _
                    New String() {"20", "20"})
    End Sub
    Private Sub populateExtras()


        ' Extras are keyed by the first "Id" value and the branch only, so every table under that
        ' first value shares one extras list.
        dms.CreateRecord("Extras", "PROFILE.TABLES", "HIRE.RATES.EXTRAS." & dms.get_data("Id", 1) & "." & dmsuser.BranchNo)
        txtCdw.LookupItemName = "HIRE.RATES.EXTRAS." & dms.get_data("Id", 1) & "." & dmsuser.BranchNo
        txtCdwHour.LookupItemName = "HIRE.RATES.EXTRAS." & dms.get_data("Id", 1) & "." & dmsuser.BranchNo


        With tblExtras
            .Cols = 6
            .set_ColWidth(1, 80)
            .set_ColHeaderDesc(1, "Description")
            .set_ColWidth(2, 10)
            .set_ColJustification(2, HorizontalAlignment.Right)
            .set_ColHeaderDesc(2, "Charge")

            .set_ColHeaderDesc(3, "Per Day?")
            .set_ColWidth(3, 10)
            .set_ColHeaderDesc(4, "Disc allowed?")
            .set_ColWidth(4, 10)
            .set_ColHeaderDesc(5, "Type")
            .set_ColWidth(5, 10)
            .set_ColHeaderDesc(6, "Vat")
            .set_ColWidth(6, 10)
            .resizeTable()

            Dim rowDpd As String
            Dim rowDad As String

            For lp As Integer = 1 To dms.get_Dcount("Extras", 1)

                ' Fields 3 and 4 show "yes" only for the exact value "1". Any other value,
                ' including empty, shows "no".
                If dms.get_data("Extras", 3, lp) = "1" Then
                    rowDpd = "yes"
                Else
                    rowDpd = "no"
                End If
                If dms.get_data("Extras", 4, lp) = "1" Then
                    rowDad = "yes"
                Else
                    rowDad = "no"
                End If


                ' Fields 5 and 6 hold positions that are looked up in the first field of the extra
                ' types and VAT records. For example, a 2 in field 6 shows the second value of
                ' "VatRates" field 1.
                .AddRow(New String() {dms.get_data("Extras", 1, lp), _
                                      dms.get_datamr2("Extras", 2, lp), _
                                      rowDpd, _
                                      rowDad, _
                                      dms.get_data("HireExtraTypes", 1, dms.get_datanumeric("Extras", 5, lp)), _
                                      dms.get_data("VatRates", 1, dms.get_datanumeric("Extras", 6, lp))}, False)
            Next

        End With

    End Sub
    Private Sub tblExtras_RowClick(ByVal RowNo As Integer) Handles tblExtras.RowClick
        _CurrentRow = RowNo
        btnDelete.Enabled = True

    End Sub


    Private Sub GroupBox3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only "RateTable" is written here. Deposit and extras changes are written by their own
        ' handlers.
        dms.WriteRecord("RateTable")
        btnLoad.Enabled = True
        btnSave.Enabled = False
        txtGroup.Enabled = True

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Position 0 asks the extras dialog for a new entry, whereas a selected row passes its own
        ' number.
        Dim x As New frmHireExtraMaintenance(dms.get_data("Id", 1), 0)
        x.ShowDialog()
        txtCdw.LookupItemName = "HIRE.RATES.EXTRAS." & dms.get_data("Id", 1) & "." & dmsuser.BranchNo & ".crap"
        txtCdwHour.LookupItemName = "HIRE.RATES.EXTRAS." & dms.get_data("Id", 1) & "." & dmsuser.BranchNo & ".crap"

        ' Re-reading via populateExtras reopens "Extras" from storage, so the table reflects
        ' whatever the dialog saved.
        Call populateExtras()
    End Sub

    Private Sub tblExtras_RowSelected(ByVal RowNo As Integer) Handles tblExtras.RowSelected
        Dim x As New frmHireExtraMaintenance(dms.get_data("Id", 1), RowNo)
        x.ShowDialog()
        Call populateExtras()
    End Sub


    Private Sub frmMaintainHireRates_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub


    Private Sub DmsTextBox8_DmsUpdated() Handles DmsTextBox8.DmsUpdated, DmsTextBox16.DmsUpdated, DmsTextBox15.DmsUpdated, DmsTextBox13.DmsUpdated
        ' Any of the four deposit text boxes writes the whole deposit record as soon as it reports
        ' an update.
        dms.WriteRecord("Deposit")
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub rptRates_RowSelected2(ByVal rowNo As Integer) Handles rptRates.RowSelected2
        ' The line editor gets the current record string and rowNo + 1, so grid row 0 opens value
        ' position 1.
        Dim obj As New frmHireRatesLine(dms.get_record("RateTable").StringVal, rowNo + 1)
        obj.ShowDialog()

        ' The record is replaced with the dialog's result without checking how the dialog closed,
        ' and the grids are rebuilt from it.
        dms.get_record("RateTable").StringVal = obj.RatesRecord
        Call populateRates()

        obj.Dispose()
    End Sub

    Private Sub rptRates_RowClicked(ByVal rowno As Integer) Handles rptRates.RowClicked
        _CurrentRatesRow = rowno
    End Sub

    Private Sub btnDeleteLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLine.Click
        ' An unset selection is 0, which equals Nothing for an Integer, so the delete is skipped.
        If _CurrentRatesRow = Nothing Then Exit Sub

        If clsDmsData.DmsMsgbox("Delete Row?", MsgBoxStyle.OkCancel, "Delete Rates Row") = MsgBoxResult.Ok Then

            ' The same position is removed from fields 16, 17 and each charge field so the
            ' remaining lines stay aligned. The change is kept in memory until Save.
            dms.Delete("RateTable", 16, _CurrentRatesRow)
            dms.Delete("RateTable", 17, _CurrentRatesRow)
            dms.Delete("RateTable", 1, _CurrentRatesRow)
            dms.Delete("RateTable", 2, _CurrentRatesRow)
            dms.Delete("RateTable", 3, _CurrentRatesRow)
            dms.Delete("RateTable", 4, _CurrentRatesRow)
            dms.Delete("RateTable", 8, _CurrentRatesRow)
            dms.Delete("RateTable", 9, _CurrentRatesRow)
            dms.Delete("RateTable", 13, _CurrentRatesRow)

        End If
        Call populateRates()
    End Sub

    Private Sub btnAddLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLine.Click

        ' A new line goes one past the current count of field 1. For example, with 3 lines the
        ' editor opens position 4.
        Dim line As Integer = dms.get_Dcount("RateTable", 1) + 1
        Dim obj As New frmHireRatesLine(dms.get_record("RateTable").StringVal, line)
        obj.ShowDialog()

        dms.get_record("RateTable").StringVal = obj.RatesRecord
        Call populateRates()

        obj.Dispose()

    End Sub

    Private Sub rptSupplementRate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rptSupplementRate.Load

    End Sub

    Private Sub rptSupplementRate_RowSelected2(ByVal rowNo As Integer) Handles rptSupplementRate.RowSelected2
        Dim obj As New frmHireRatesSupplementLine(dms.get_record("RateTable").StringVal, rowNo + 1)
        obj.ShowDialog()

        dms.get_record("RateTable").StringVal = obj.RatesRecord
        Call populateRates()

        obj.Dispose()
    End Sub

    Private Sub btnAddSupplement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSupplement.Click
        ' A new supplement is placed one past the count of field 18, the date field.
        Dim line As Integer = dms.get_Dcount("RateTable", 18) + 1

        Dim obj As New frmHireRatesSupplementLine(dms.get_record("RateTable").StringVal, line)
        obj.ShowDialog()

        dms.get_record("RateTable").StringVal = obj.RatesRecord
        Call populateRates()

        obj.Dispose()
    End Sub

    Private Sub btnDeleteSupplement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteSupplement.Click
        If _CurrentSupplementRatesRow = Nothing Then Exit Sub
        ' Date and supplement values at the selected position are removed together with no
        ' confirmation, and nothing is written until Save.
        dms.Delete("RateTable", 18, _CurrentSupplementRatesRow)
        dms.Delete("RateTable", 19, _CurrentSupplementRatesRow)
        _CurrentSupplementRatesRow = 0
        Call populateRates()
    End Sub

    Private Sub rptSupplementRate_RowClicked(ByVal rowno As Integer) Handles rptSupplementRate.RowClicked
        _CurrentSupplementRatesRow = rowno
    End Sub

    Private Sub rptRates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rptRates.Load

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        If clsDmsData.DmsMsgbox("Delete Row?", MsgBoxStyle.OkCancel, "Delete Rates Row") = MsgBoxResult.Ok Then

            ' The grid row is removed first, then the six fields at the same position, and the
            ' record is written immediately.
            Me.tblExtras.DeleteRow(_CurrentRow)
            dms.Delete("Extras", 1, _CurrentRow)
            dms.Delete("Extras", 2, _CurrentRow)
            dms.Delete("Extras", 3, _CurrentRow)
            dms.Delete("Extras", 4, _CurrentRow)
            dms.Delete("Extras", 5, _CurrentRow)
            dms.Delete("Extras", 6, _CurrentRow)
            dms.WriteRecord("Extras")
            btnDelete.Enabled = False
        End If
    End Sub
End Class
