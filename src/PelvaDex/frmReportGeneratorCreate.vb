' Lets a user build a stored report definition: the output fields it shows, in order, and the
' selection criteria that filter it. The constructors open a "Report" record, either under a newly
' issued number or under a given one, and the Fields and Selection tabs edit that record in memory
' until the close button writes it back. Entering either tab loads the "FieldList" for the
' report's file and rebuilds the field and selection tables from the record. Attribute 4 of the
' report holds the chosen field numbers in output order. Attributes 5 to 8 hold one selection
' criterion per position, built through child forms that are embedded in grpSelection and raise an
' Add event.
Imports DorleVo

Public Class frmReportGeneratorCreate

    ''' <summary>
    ''' Opens a new report under the next number from the "REPORT" counter, so each time this form
    ''' is created a number is taken even if nothing is saved.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Report", "REPORTS", dms.GetNextNumber("REPORT"), clsDmsData.ReadAction.Write)
    End Sub
    ''' <summary>
    ''' Opens an existing report by its number for editing, locked with the same Write action as a
    ''' new one.
    ''' </summary>
    Sub New(ByVal ReportNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Report", "REPORTS", ReportNo, clsDmsData.ReadAction.Write)
    End Sub


    ''' <summary>
    ''' Loads the record into the form's controls when the form first shows. A failure is only
    ''' logged, so the form still opens.
    ''' </summary>
    Private Sub frmReportGeneratorCreate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.RefreshControls()
        Catch Ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_frmReportGeneratorCreate_Load - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        ' The record is written on every close. A failed write is logged and shown, and the form stays open.
        Try
            Save()
            Close()
        Catch Ex As System.Exception
            clsDmsData.DmsMsgbox(Ex.Message, MsgBoxStyle.Exclamation, "Report Generator")
        End Try
    End Sub
    Private Sub Save()
        Try
            dms.WriteRecord("Report")
        Catch Ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_Save - Error: " & Ex.Message, Nothing)
            ' Rethrows after logging so that the close handler can show the message and keep the
            ' form open.
            Throw
        End Try
    End Sub

    Private Sub tabBasic_Click(sender As Object, e As EventArgs) Handles tabBasic.Click
    End Sub

    ''' <summary>
    ''' Rebuilds the field lists each time the Fields or Selection tab is entered, so both tabs
    ''' reflect the record as it stands in memory, including edits not yet saved.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged
        Try
            If TabControl1.SelectedTabPage Is tabFields Or TabControl1.SelectedTabPage Is tabSelection Then
                PopulateFields()
            End If
        Catch Ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_TabControl1_SelectedIndexChanged - Error: " & Ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the definition of the report's file and refreshes every field and selection table from
    ''' it.
    ''' </summary>
    Private Sub PopulateFields()
        Try
            ' The file definition is a TEXT record keyed "REPORT.FILE." plus attribute 3 of the
            ' report, so the report's file must be set before these tabs can show fields.
            dms.createrecord("ReportData", "TEXT", "REPORT.FILE." & dms.data("Report", 3), clsDmsData.ReadAction.Write)
            dms.CreateRecordOnly("FieldList")

            ' Attribute 1 of that definition names the program that builds the field list. The
            ' whole definition is passed to it, and its result becomes "FieldList". In that list,
            ' value i of attribute 1 is field i's description, attribute 2 its type code, and
            ' attributes 3 and 4 its lookup item and file.
            dms.record("FieldList") = dms.CallProg(dms.data("ReportData", 1), dms.record("ReportData"))
            SetupTable(tblSpAvailableFields, tblSpSelectedFields, 1)

            PopulateSelection()

        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_PopulateFields - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the available and selected field tables and the selection tab's field list from
    ''' "FieldList" and report attribute 4. Column 1 of each table keeps the field number at zero
    ''' width, so it is hidden but can still be read back on a click.
    ''' </summary>
    Private Sub SetupTable(ByVal tblAvailable As DmsTable, ByVal tblSelected As DmsTable, ByVal Amc As Integer)
        Try
            With tblAvailable
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "#"
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Field Description"
                .ColWidth(2) = 100
                .resizeTable()
            End With
            ' The selection tab's list is always this form's own table, whichever tables are
            ' passed in.
            With tblSelectionAvailableFields
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "#"
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Field Description"
                .ColWidth(2) = 100
                .resizeTable()
            End With

            With tblSelected 'tblSpSelectedFields
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "#"
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Sort"
                .ColWidth(2) = 0
                .ColHeaderDesc(3) = "Field Description"
                .ColWidth(3) = 100
                .resizeTable()
            End With
            ' Pre-adds one blank row per selected field so that each selected field can be written
            ' straight into the row for its position, whatever order the loop meets it in. For
            ' example, with attribute 4 = 7,3, field 3 fills row 2 and field 7 fills row 1.
            Dim FieldLines As Integer = dms.Dcount("FieldList")
            Dim ItemNo As Integer
            Dim NoOfSelected As Integer = dms.Dcount("Report", 4)
            For j As Integer = 1 To NoOfSelected
                tblSelected.AddRow(New String() {"0", "0", ""})
            Next
            For i As Integer = 1 To FieldLines
                ' Fields with a blank description are skipped in every table.
                If dms.data("FieldList", 1, i) <> "" Then
                    ' The position of field number i within attribute 4, or 0 when it is not
                    ' selected.
                    ItemNo = dms.locate("Report", i, 4)
                    If ItemNo = 0 Then
                        ' Unselected fields with a non-zero attribute 4 in the field list are not
                        ' offered as available fields.
                        If dms.datanumeric("FieldList", 4, i) = 0 Then
                            tblAvailable.AddRow(New String() {i, dms.data("FieldList", 1, i)})
                        End If
                    Else
                        ' Column 2 stores the field's position in attribute 4, which RemoveField
                        ' and SwapFields use to find its value.
                        tblSelected.data(ItemNo, 1) = i
                        tblSelected.data(ItemNo, 2) = ItemNo
                        tblSelected.data(ItemNo, 3) = dms.data("FieldList", 1, i)
                    End If
                End If
                ' The selection tab lists every described field, whether or not it is selected for
                ' output.
                If dms.data("FieldList", 1, i) <> "" Then
                    tblSelectionAvailableFields.AddRow(New String() {i, dms.data("FieldList", 1, i)})
                End If
            Next
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_SetupTable - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Moves the field in a row of the available table to the end of the selected fields. For
    ''' example, with 3 fields selected, picking field 12 sets value 4 of attribute 4 to 12 and adds
    ''' the row {12, 4, its description}.
    ''' </summary>
    Private Sub AddField(ByVal tblAvailable As DmsTable, ByVal tblSelected As DmsTable, ByVal RowNo As Integer, ByVal Amc As Integer)
        Try
            Dim DcountFields = dms.Dcount("Report", 4) + 1
            dms.data("Report", 4, DcountFields) = tblAvailable.data(RowNo, 1)
            tblAvailable.DeleteRow(RowNo)
            ' Disabled because deleting the row leaves the stored current row pointing at a
            ' different field.
            btnSpAddField.Enabled = False
            tblSelected.AddRow(New String() {dms.data("Report", 4, DcountFields), DcountFields, dms.data("FieldList", 1, dms.datanumeric("Report", 4, DcountFields))})
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_AddField - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Takes a field out of the selected list, puts it back at the end of the available list and
    ''' closes the gap in the positions.
    ''' </summary>
    Private Sub RemoveField(ByVal tblAvailable As DmsTable, ByVal tblSelected As DmsTable, ByVal RowNo As Integer, ByVal Amc As Integer)
        Try
            Dim ItemNo As Integer
            Dim Row As Integer
            Dim Field As String
            ItemNo = tblSelected.data(RowNo, 2)
            Row = tblSelected.data(RowNo, 1)
            Field = tblSelected.data(RowNo, 3)
            tblAvailable.AddRow(New String() {Row, Field})
            ' Deleting the value shifts every later value of attribute 4 down by one.
            dms.Delete("Report", 4, ItemNo)
            tblSelected.DeleteRow(RowNo)
            btnSpRemoveField.Enabled = False
            btnSpMoveDown.Enabled = False
            btnSpMoveUp.Enabled = False
            ' Keeps column 2 in step with that shift. For example, after removing position 2 of 4,
            ' the rows holding 3 and 4 become 2 and 3.
            For r As Integer = 1 To tblSelected.RowCount
                If CInt(tblSelected.data(r, 2)) > ItemNo Then tblSelected.data(r, 2) = CInt(tblSelected.data(r, 2)) - 1
            Next
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_RemoveField - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Exchanges the fields shown in two rows of the selected table, and in the report's attribute
    ''' 4, while each row keeps its own position in column 2. Row1 is passed by reference and set to
    ''' row2, so the caller's current row follows the moved field.
    ''' </summary>
    Private Sub SwapFields(ByVal tblAvailable As DmsTable, ByVal tblSelected As DmsTable, ByRef Row1 As Integer, ByVal row2 As Integer, ByVal amc As Integer)
        Try


            Dim Item1 As Integer
            Dim Item2 As Integer
            Dim Field1 As Integer
            Dim Field2 As Integer
            Item1 = tblSelected.data(Row1, 2)
            Item2 = tblSelected.data(row2, 2)
            Field1 = tblSelected.data(Row1, 1)
            Field2 = tblSelected.data(row2, 1)

            ' For example, row 2 holds field 7 at position 2 and row 3 holds field 4 at position
            ' 3. Moving down stores 4 at position 2 and 7 at position 3, and the current row
            ' becomes 3.
            dms.data("Report", 4, Item1) = Field2
            dms.data("Report", 4, Item2) = Field1

            tblSelected.data(Row1, 1) = Field2
            tblSelected.data(row2, 1) = Field1
            tblSelected.data(Row1, 3) = dms.data("FieldList", 1, Field2)
            tblSelected.data(row2, 3) = dms.data("FieldList", 1, Field1)

            Row1 = row2
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_SwapFields - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting a row adds it directly, in the same way as the Add button.
    ''' </summary>
    Private Sub tblSpAvailableFields_RowSelected(ByVal RowNo As Integer) Handles tblSpAvailableFields.RowSelected
        Try
            AddField(tblSpAvailableFields, tblSpSelectedFields, RowNo, 2)
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_tblSpAvailableFields_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Row last clicked in the available table, used by the Add button.
    ''' </summary>
    Dim spAvailableCurrentRow As Integer

    Private Sub btnSpAddField_Click(sender As Object, e As EventArgs) Handles btnSpAddField.Click
        Try
            AddField(tblSpAvailableFields, tblSpSelectedFields, spAvailableCurrentRow, 2)
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_btnSpAddField_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblSpAvailableFields_RowClick(ByVal RowNo As Integer) Handles tblSpAvailableFields.RowClick
        Try
            spAvailableCurrentRow = RowNo
            btnSpAddField.Enabled = True
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_tblSpAvailableFields_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Row last clicked in the selected table, used by Remove, Move Up and Move Down. SwapFields
    ''' updates it so that repeated moves keep following the same field.
    ''' </summary>
    Dim spSelectedCurrentRow As Integer
    Private Sub tblSpSelectedFields_RowClick(ByVal RowNo As Integer) Handles tblSpSelectedFields.RowClick
        Try
            btnSpRemoveField.Enabled = True
            btnSpMoveDown.Enabled = True
            btnSpMoveUp.Enabled = True
            spSelectedCurrentRow = RowNo
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_tblSpSelectedFields_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblSpSelectedFields_RowSelected(ByVal RowNo As Integer) Handles tblSpSelectedFields.RowSelected
        Try
            RemoveField(tblSpAvailableFields, tblSpSelectedFields, RowNo, 2)
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_tblSpSelectedFields_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSpRemoveField_Click(sender As Object, e As EventArgs) Handles btnSpRemoveField.Click
        Try
            RemoveField(tblSpAvailableFields, tblSpSelectedFields, spSelectedCurrentRow, 2)
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_btnSpRemoveField_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSpMoveUp_Click(sender As Object, e As EventArgs) Handles btnSpMoveUp.Click
        Try
            ' The first row has no row above it. Otherwise SwapFields moves the field up and the
            ' current row with it.
            If spSelectedCurrentRow = 1 Then Exit Sub
            SwapFields(tblSpAvailableFields, tblSpSelectedFields, Me.spSelectedCurrentRow, spSelectedCurrentRow - 1, 2)
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_btnSpMoveUp_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSpMoveDown_Click(sender As Object, e As EventArgs) Handles btnSpMoveDown.Click
        Try
            ' The last row has no row below it to swap with.
            If spSelectedCurrentRow = tblSpSelectedFields.RowCount Then Exit Sub
            SwapFields(tblSpAvailableFields, tblSpSelectedFields, spSelectedCurrentRow, spSelectedCurrentRow + 1, 2)
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_btnSpMoveDown_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tabFields_Click(sender As Object, e As EventArgs) Handles tabFields.Click

    End Sub

    Private Sub tabSelection_Click(sender As Object, e As EventArgs) Handles tabSelection.Click

    End Sub

    Private Sub tblSelectionAvailableFields_RowSelected(ByVal RowNo As Integer) Handles tblSelectionAvailableFields.RowSelected

        ' Column 1 holds the field number, not the table row, and that number is what
        ' CreateSelection takes.
        CreateSelection(tblSelectionAvailableFields.data(RowNo, 1))

    End Sub

    Private Sub tblReportSelection_RowSelected(ByVal RowNo As Integer) Handles tblReportSelection.RowSelected
        Try
            ' Attributes 5 to 8 are parallel lists, so all four are deleted at the same position
            ' to keep them aligned. The position is taken from column 1 of the row.
            Dim Pos As Integer = CInt(tblReportSelection.data(RowNo, 1))
            dms.Delete("Report", 5, Pos)
            dms.Delete("Report", 6, Pos)
            dms.Delete("Report", 7, Pos)
            dms.Delete("Report", 8, Pos)
            PopulateSelection()
        Catch Ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_tblReportSelection_RowSelected - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the criterion builder matching the field's type code in attribute 2 of the field list.
    ''' Numeric fields ("N") and unknown codes open no builder.
    ''' </summary>
    Private Sub CreateSelection(ByVal RowNo As Integer)
        Try
            Select Case dms.data("FieldList", 2, RowNo)
                Case "T"
                    AddTextSelection(RowNo)
                Case "D"
                    AddDateSelection(RowNo)
                Case "L"
                    AddLookupSelection(RowNo)
                Case "N"
                Case "B"
                    AddBooleanSelection(RowNo)
            End Select
        Catch Ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_CreateSelection - Error: " & Ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the selection table with one readable line per criterion in attributes 5 to 8,
    ''' keeping the criterion's position in hidden column 1 so that a selected row can be deleted.
    ''' </summary>
    Private Sub PopulateSelection()
        Try
            With tblReportSelection
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "#"
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Selection"
                .ColWidth(2) = 200
                .resizeTable()
            End With
            Dim Selectable As String
            For i As Integer = 1 To dms.Dcount("Report", 5)
                ' An empty attribute 7 means no value was fixed at design time, and the line is
                ' marked as chosen when the report runs.
                If dms.data("Report", 7, i) = "" Then
                    Selectable = " (Selectable at run time)"
                Else
                    Selectable = ""
                End If
                ' Attribute 5 holds the field number, so the field's type picks how attributes 6
                ' to 8 are read. Criteria on fields of other types are not listed.
                Select Case dms.data("FieldList", 2, dms.datanumeric("Report", 5, i))
                    Case "T"
                        tblReportSelection.AddRow(New String() {i, dms.data("FieldList", 1, dms.datanumeric("Report", 5, i)) & " " & dms.data("Report", 6, i) & " " & dms.data("Report", 7, i) & Selectable})
                    Case "D"
                        ' For dates, attribute 8 equal to "1" means the criterion matches a blank
                        ' date, and the range is then not shown.
                        If dms.data("Report", 8, i) = "1" Then
                            tblReportSelection.AddRow(New String() {i, dms.data("FieldList", 1, dms.datanumeric("Report", 5, i)) & " is BLANK"})
                        Else
                            tblReportSelection.AddRow(New String() {i, dms.data("FieldList", 1, dms.datanumeric("Report", 5, i)) & " From " & dms.dataDate("Report", 6, i) & " to " & dms.dataDate("Report", 7, i) & Selectable})
                        End If
                    Case "L"
                        tblReportSelection.AddRow(New String() {i, dms.data("FieldList", 1, dms.datanumeric("Report", 5, i)) & " " & dms.data("Report", 8, i) & " " & dms.data("Report", 7, i) & Selectable})
                    Case "B"
                        ' For Boolean fields, attribute 6 equal to "1" reads as "With" and any
                        ' other value as "Without".
                        If dms.data("Report", 6, i) = "1" Then
                            tblReportSelection.AddRow(New String() {i, "With " & dms.data("FieldList", 1, dms.datanumeric("Report", 5, i))})
                        Else
                            tblReportSelection.AddRow(New String() {i, "Without " & dms.data("FieldList", 1, dms.datanumeric("Report", 5, i))})
                        End If
                End Select
            Next
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_PopulateSelection - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the builder currently embedded in grpSelection so that only one is shown at a time.
    ''' </summary>
    Private Sub ClearSelectionBuilder()
        ' Runs from the end because disposing a control also removes it from its parent's
        ' collection, which would shift the indexes of a forward loop.
        For i As Integer = grpSelection.Controls.Count - 1 To 0 Step -1
            grpSelection.Controls(i).Dispose()
        Next
        grpSelection.Controls.Clear()
    End Sub
    ''' <summary>
    ''' Embeds a text criterion builder for the field. The builder reports back through its Add
    ''' event rather than a return value.
    ''' </summary>
    Private Sub AddTextSelection(ByVal RowNo As Integer)
        Try
            ClearSelectionBuilder()
            Dim frm As New frmReportGeneratorBuildTextForm
            frm.Label_1 = dms.data("FieldList", 1, RowNo)
            frm.FieldNo = RowNo
            AddHandler frm.Add, AddressOf AddSelectionTextEvent
            frm.MakeContained(grpSelection)
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_AddTextSelection - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Appends a text criterion at the next free position of attribute 5. It stores the field, the
    ''' comparison type and the text in attributes 5 to 7, and then refreshes the list.
    ''' </summary>
    Private Sub AddSelectionTextEvent(ByVal frm As frmReportGeneratorBuildTextForm)
        Try
            Dim DcountReport5 = dms.Dcount("Report", 5) + 1
            dms.data("Report", 5, DcountReport5) = frm.FieldNo
            dms.data("Report", 6, DcountReport5) = frm.SelectionType
            dms.data("Report", 7, DcountReport5) = frm.txt
            PopulateSelection()
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_AddSelectionTextEvent - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Embeds a date criterion builder for the field, which reports back through
    ''' AddSelectionDateEvent.
    ''' </summary>
    Private Sub AddDateSelection(ByVal RowNo As Integer)
        Try
            ClearSelectionBuilder()
            Dim frm As New frmReportGeneratorBuildDateForm
            frm.Label = dms.data("FieldList", 1, RowNo)
            frm.FieldNo = RowNo
            AddHandler frm.Add, AddressOf AddSelectionDateEvent
            frm.MakeContained(grpSelection)
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_AddDateSelection - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Embeds a Boolean criterion builder for the field, which reports back through
    ''' AddSelectionBooleanEvent.
    ''' </summary>
    Private Sub AddBooleanSelection(ByVal RowNo As Integer)
        Try
            ClearSelectionBuilder()
            Dim frm As New frmReportGeneratorBuildBooleanForm
            frm.Label_1 = dms.data("FieldList", 1, RowNo)
            frm.FieldNo = RowNo
            AddHandler frm.Add, AddressOf AddSelectionBooleanEvent
            frm.MakeContained(grpSelection)
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_AddBooleanSelection - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Appends a Boolean criterion with only attributes 5 and 6 set. PopulateSelection reads its
    ''' flag from attribute 6.
    ''' </summary>
    Private Sub AddSelectionBooleanEvent(ByVal frm As frmReportGeneratorBuildBooleanForm)
        Try
            Dim DcountReport5 = dms.Dcount("Report", 5) + 1
            dms.data("Report", 5, DcountReport5) = frm.FieldNo
            dms.data("Report", 6, DcountReport5) = frm.txt
            PopulateSelection()
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_AddSelectionBooleanEvent - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Appends a date criterion: the from and to dates go in attributes 6 and 7, and the blank-date
    ''' flag in attribute 8.
    ''' </summary>
    Private Sub AddSelectionDateEvent(ByVal frm As frmReportGeneratorBuildDateForm)
        Try
            Dim DcountReport5 = dms.Dcount("Report", 5) + 1
            dms.data("Report", 5, DcountReport5) = frm.FieldNo
            dms.data("Report", 6, DcountReport5) = frm.DateFrom
            dms.data("Report", 7, DcountReport5) = frm.DateTo
            dms.data("Report", 8, DcountReport5) = frm.NoDate
            PopulateSelection()
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_AddSelectionDateEvent - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Embeds a lookup criterion builder, passing the field's lookup item and, where the field list
    ''' gives one, its lookup file.
    ''' </summary>
    Private Sub AddLookupSelection(ByVal RowNo As Integer)
        Try
            ClearSelectionBuilder()
            Dim frm As New frmReportGeneratorBuildLookupForm
            frm.Label_1 = dms.data("FieldList", 1, RowNo)
            ' Only set when attribute 4 has a value, so otherwise the builder keeps its own
            ' default file.
            If dms.data("FieldList", 4, RowNo) <> "" Then frm.LookupFileName = dms.data("FieldList", 4, RowNo)
            frm.LookupItemName = dms.data("FieldList", 3, RowNo)
            frm.FieldNo = RowNo
            AddHandler frm.Add, AddressOf AddSelectionLookupEvent
            frm.MakeContained(grpSelection)
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_AddLookupSelection - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Appends a lookup criterion: the looked-up result goes in 6, the display text in 7 and the
    ''' comparison in 8. PopulateSelection shows the comparison followed by the text.
    ''' </summary>
    Private Sub AddSelectionLookupEvent(ByVal frm As frmReportGeneratorBuildLookupForm)
        Try
            Dim DcountReport5 = dms.Dcount("Report", 5) + 1
            dms.data("Report", 5, DcountReport5) = frm.FieldNo
            dms.data("Report", 6, DcountReport5) = frm.Result
            dms.data("Report", 7, DcountReport5) = frm.Txt
            dms.data("Report", 8, DcountReport5) = frm.Comparison
            PopulateSelection()
        Catch ex As System.Exception
            WriteDiagnostics("frmReportGeneratorCreate_AddSelectionLookupEvent - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
