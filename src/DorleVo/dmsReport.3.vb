' Displays report data from the dms store in a DevExpress grid user control, and sets up, totals
' and exports that grid. Refreshdata copies chosen fields of a bound record into a per-control
' "Temp_" record laid out as a heading row, a type row and numbered item rows. SetColumnTypes
' turns name and type-code lists into ReportColumn settings, and FormatTable applies them to
' GridView1 after PopulateColumns: formats, in-cell editors, hiding, multiline text, sorting,
' footer totals and editability. CalcTots is a second totals path keyed by column position. Editor
' changes are re-raised as EditValueChanged, PopulatePages loads pages 2 onward from the server,
' and the export methods check a privilege record through dms before writing CSV, XLSX or XML.
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Navigator.Core.Common
Imports Navigator.Core.Common.Helpers
Imports PrideRel

Partial Public Class DmsReport
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Type names per grid column, read by CalcTots with the column index text as subscript.
    ''' Upper-cased DECIMAL, BOOL, AVERAGENUMBER, MAXNUMBER and MINNUMBER pick the total kind, and
    ''' an empty name picks a count.
    ''' </summary>
    Private _DisplayDataType() As String
    ''' <summary>
    ''' Name of the dms record the grid mirrors; while it is empty Refreshdata returns at once and
    ''' leaves NoEvents untouched.
    ''' </summary>
    Private _RecordName As String
    ''' <summary>
    ''' Field numbers to copy from the bound record; entry n becomes column n+1 of the temp record,
    ''' with _HeadingList and _DataTypes read at the same index, so both must be at least as long as
    ''' this list.
    ''' </summary>
    Private _AmcList() As Integer
    Private _HeadingList() As String
    Private _DataTypes() As String
    ''' <summary>
    ''' Grid column indexes held as text for CalcTots; each entry is parsed with Integer.Parse, and
    ''' one that fails is logged and skipped.
    ''' </summary>
    Dim m_TotalCols() As String
    ''' <summary>
    ''' Raised with the in-cell editor as sender when an editor wired in SetColumnDataType changes
    ''' value (bool columns only when editable, lookup and combo columns always).
    ''' </summary>
    Public Event EditValueChanged As EditValueChangedEventHandler

    ''' <summary>
    ''' Rebuilds only when the bound record's text differs from the cached _BoundArray, so repeated
    ''' RefreshData events for unchanged data do no work. NoEvents is raised during the copy so the
    ''' writes do not fire further dms events, and Finally lowers it again on every path, including
    ''' errors swallowed by the empty Catch.
    ''' </summary>
    Public Sub Refreshdata() Handles dms.RefreshData
        Try
            If _RecordName = "" Or IsNothing(dms) Then Exit Sub
            dms.NoEvents = True
            ' Example: _AmcList {4, 7}, headings {"Name","Qty"} and three values in field 4 give
            ' five rows: "#","Name","Qty"; "H0" and the two types; then rows holding 1 to 3, each
            ' followed by that value of fields 4 and 7.
            If _BoundArray <> dms.Record(_RecordName).StringVal Then
                _BoundArray = dms.Record(_RecordName).StringVal
                Dim amcCount As Integer = _AmcList.Length
                dms.CreateRecordOnly("Temp_" & Me.Name)
                ' The item count comes from the first listed field only; values beyond that count
                ' in the other fields are not copied.
                Dim itemCount As Integer = dms.DCount(_RecordName, _AmcList(0), 0)
                ' Row 1 holds headings and row 2 type codes; column 1 is the row-number column,
                ' labelled "#" with type code "H0".
                dms.Data("Temp_" & Me.Name, 1, 1, 0) = "#"
                dms.Data("Temp_" & Me.Name, 2, 1, 0) = "H0"
                For iAmc As Integer = 1 To amcCount
                    dms.Data("Temp_" & Me.Name, 1, iAmc + 1, 0) = _HeadingList(iAmc - 1)
                    dms.Data("Temp_" & Me.Name, 2, iAmc + 1, 0) = _DataTypes(iAmc - 1)
                    For iItm As Integer = 1 To itemCount
                        dms.Data("Temp_" & Me.Name, iItm + 2, iAmc + 1, 0) = dms.Data(_RecordName, _AmcList(iAmc - 1), iItm, 0)
                        ' Column 1 of each item row gets the 1-based item number, written once
                        ' during the first field's pass.
                        If iAmc = 1 Then
                            dms.Data("Temp_" & Me.Name, iItm + 2, 1, 0) = iItm
                        End If
                    Next
                Next
                dms.NoEvents = False
            End If
        Catch ex As Exception
        Finally
            ' Repeats the entry guard so NoEvents is only reset when there is a record name and a
            ' dms object.
            If Not (_RecordName = "" Or IsNothing(dms)) Then dms.NoEvents = False
        End Try
    End Sub

    ''' <summary>
    ''' Shows the please-wait panel on the UI thread, going through Invoke when called from another
    ''' thread. Layout is resumed just long enough to show the panel and then suspended again, so
    ''' the rest of the control does not lay itself out while data loads.
    ''' </summary>
    Public Sub ShowProgressPanel()
        If pleasewait.InvokeRequired Then
            ' The lambda returns a value only so that it forms a Function delegate; the result is
            ' not used.
            pleasewait.Invoke(Function()
                                  ResumeLayout()
                                  pleasewait.Visible = True
                                  SuspendLayout()
                                  Return pleasewait.Visible
                              End Function)
        Else
            ResumeLayout()
            pleasewait.Visible = True
            SuspendLayout()
        End If
    End Sub

    ''' <summary>
    ''' Applies _colTypeList to the columns that PopulateColumns creates from the current data
    ''' source, so it must run after data is bound and after SetColumnTypes has filled the list.
    ''' BeginUpdate and EndUpdate batch all changes into one repaint, and BestFitColumns sizes
    ''' widths once editors and multiline text are in place.
    ''' </summary>
    Private Sub FormatTable()

        GridView1.PopulateColumns()
        ' SetTotals adds the group summaries of this load again, so those of an earlier load go.
        GridView1.GroupSummary.Clear()
        'setting the type of data displayed
        GridControl1.BeginUpdate()   'suspend update
        For Each col In _colTypeList
            ' An error in one column, such as a name with no matching grid column, is swallowed so
            ' the remaining columns are still formatted; the steps after the failing one are
            ' skipped for that column.
            Try

                If col?.Name <> "" Then
                    SetColumnDataType(col)

                    'hides columns requested
                    If col.Hidden Then GridView1.Columns(col.Name).Visible = False

                    'sets the multiline if requested
                    If col.MultiLine Then SetMultilineColumns(col)

                    'applys sorting as requested
                    If col.Sorted Then ApplySorting(col)

                    If col.IsTotal Then SetTotals(col)
                End If

                'workout which columns can be edited and makes the cell editable
                GridView1.Columns(col.Name).OptionsColumn.AllowEdit = False
                If col.AllowEdit Then
                    AllowUpdate = True
                    GridView1.Columns(col.Name).OptionsColumn.AllowEdit = True
                End If
            Catch ex As Exception
            End Try
        Next
        GridView1.BestFitColumns()
        GridControl1.EndUpdate()     'resume update

    End Sub
    ''' <summary>
    ''' Items for Lookup columns, shown by Description and stored by Id; read when FormatTable
    ''' formats the column, so set it before then.
    ''' </summary>
    Public Property LookupDataSource As List(Of LookupItem)

    ''' <summary>
    ''' Choices for ComboBox columns, copied into each combo editor as the column is formatted, so
    ''' later changes to this list do not reach editors already built.
    ''' </summary>
    Public Property ComboBoxSource As List(Of String)

    ''' <summary>
    ''' Lookup editors call this for a value missing from LookupDataSource; "NOT-MAPPED" matches the
    ''' NullText shown for empty cells.
    ''' </summary>
    Private Sub OnNotOnList(sender As Object, e As GetNotInListValueEventArgs)
        e.Value = "NOT-MAPPED"
    End Sub

    ''' <summary>
    ''' Picks the display format and, for some types, a repository editor for one column. Each call
    ''' adds a new repository item to GridControl1, and FullDate, DecimalValue and StringValue keep
    ''' the numeric default set first.
    ''' </summary>
    Private Sub SetColumnDataType(col As ReportColumn)

        'make all default to numeric
        GridView1.Columns(col.Name).DisplayFormat.FormatType = FormatType.Numeric

        'select type
        Select Case col.DisplayTy
            Case ReportColumn.DisplayType.Currency
                GridView1.Columns(col.Name).DisplayFormat.FormatType = FormatType.Numeric
                GridView1.Columns(col.Name).DisplayFormat.FormatString = "{0}"
            Case ReportColumn.DisplayType.DateTime
                GridView1.Columns(col?.Name).DisplayFormat.FormatType = FormatType.DateTime
                GridView1.Columns(col?.Name).DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
            Case ReportColumn.DisplayType.ShortDate
                GridView1.Columns(col.Name).DisplayFormat.FormatType = FormatType.DateTime
                GridView1.Columns(col?.Name).DisplayFormat.FormatString = "dd/MM/yyyy"
            ' True and False map to image indexes 0 and 1 of BoolIconImageList; the change handler
            ' is wired only when the column is editable.
            Case ReportColumn.DisplayType.Bool
                Dim repo As New RepositoryItemImageComboBox
                repo.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
                repo.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("True", True, 0))
                repo.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("False", False, 1))
                repo.SmallImages = BoolIconImageList()
                repo.ReadOnly = Not col.AllowEdit
                GridControl1.RepositoryItems.Add(repo)
                GridView1.Columns(col.Name).ColumnEdit = repo
                If col.AllowEdit Then AddHandler repo.EditValueChanged, AddressOf OnEditValueChanged
            ' Format type is cleared so the cell text comes from the lookup editor's Description,
            ' not from a numeric format of the Id.
            Case ReportColumn.DisplayType.Lookup
                GridView1.Columns(col.Name).DisplayFormat.FormatType = FormatType.None
                Dim repo As New RepositoryItemLookUpEdit

                repo.DataSource = LookupDataSource
                repo.DisplayMember = "Description"
                repo.ValueMember = "Id"
                repo.NullText = "NOT-MAPPED"
                GridControl1.RepositoryItems.Add(repo)
                GridView1.Columns(col.Name).ColumnEdit = repo
                AddHandler repo.EditValueChanged, AddressOf OnEditValueChanged

                'handler for no item found
                AddHandler repo.GetNotInListValue, AddressOf OnNotOnList
            ' Only centres the text; no change handler is attached, so edits here do not raise
            ' EditValueChanged.
            Case ReportColumn.DisplayType.Pill
                Dim repo As New RepositoryItemTextEdit
                repo.Appearance.TextOptions.HAlignment = HorzAlignment.Center
                GridControl1.RepositoryItems.Add(repo)
                GridView1.Columns(col.Name).ColumnEdit = repo

            Case ReportColumn.DisplayType.ComboBox
                GridView1.Columns(col.Name).DisplayFormat.FormatType = FormatType.None
                Dim repo As New RepositoryItemComboBox
                repo.Items.AddRange(ComboBoxSource)
                GridControl1.RepositoryItems.Add(repo)
                GridView1.Columns(col.Name).ColumnEdit = repo
                AddHandler repo.EditValueChanged, AddressOf OnEditValueChanged
            Case ReportColumn.DisplayType.FullDate
            Case ReportColumn.DisplayType.DecimalValue
            Case ReportColumn.DisplayType.StringValue
        End Select

    End Sub

    ''' <summary>
    ''' Public counterpart of the Bool case that takes a column name: empty captions leave only the
    ''' glyph, and no change handler is attached, so edits are not forwarded.
    ''' </summary>
    Public Sub SetColumnAsCheckEditType(columnName As String, Optional allowEdit As Boolean = False)
        Dim repo As New RepositoryItemImageComboBox
        repo.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        repo.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", True, 0))
        repo.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", False, 1))
        repo.SmallImages = BoolIconImageList()
        repo.ReadOnly = Not allowEdit
        GridControl1.RepositoryItems.Add(repo)
        GridView1.Columns(columnName).ColumnEdit = repo
    End Sub

    ''' <summary>
    ''' SortType.None and any other value leave the column's current sort order unchanged.
    ''' </summary>
    Private Sub ApplySorting(col As ReportColumn)
        Select Case col.Sort
            Case ReportColumn.SortType.Ascending
                GridView1.Columns(col.Name).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            Case ReportColumn.SortType.Descending
                GridView1.Columns(col.Name).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Case ReportColumn.SortType.None
            Case Else
                'Do Nothing
        End Select
    End Sub

    ''' <summary>
    ''' Replaces the clsDmsData.SVM separator with line breaks in every data row, writing back
    ''' through the view, then gives the column a word-wrapping memo editor with rows growing to
    ''' fit. Example: "A" &amp; SVM &amp; "B" shows as two lines. Data must be bound first, since
    ''' DataRowCount bounds the loop; a cell whose value is not a string makes Replace throw, and
    ''' FormatTable's catch ends that column's setup.
    ''' </summary>
    Private Sub SetMultilineColumns(col As ReportColumn)
        Dim txtColumnEditor As New RepositoryItemMemoEdit()
        GridControl1.RepositoryItems.Add(txtColumnEditor)

        For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim s As String = GridView1.GetRowCellValue(i, GridView1.Columns(col.Name))
            s = s.Replace(clsDmsData.SVM, vbNewLine)
            GridView1.SetRowCellValue(i, GridView1.Columns(col.Name), s)

        Next
        GridView1.Columns(col.Name).ColumnEdit = txtColumnEditor

        GridView1.OptionsView.RowAutoHeight = True
        txtColumnEditor.WordWrap = True
    End Sub

    ''' <summary>
    ''' Forwards the change; the sender stays the repository editor, not this control.
    ''' </summary>
    Private Sub OnEditValueChanged(sender As Object, e As EventArgs)
        RaiseEvent EditValueChanged(sender, e)

    End Sub

    ''' <summary>
    ''' Sets one column's footer total from col.TotalType and adds a group summary of the same kind
    ''' shown under that column in group footers. FormatTable clears GroupSummary before its loop,
    ''' so reformatting does not stack duplicates, while each direct call adds one more group item.
    ''' A TotalType outside the five cases leaves the summary item at its defaults.
    ''' </summary>
    Public Sub SetTotals(col As ReportColumn)

        Dim SumItem As New GridColumnSummaryItem
        SumItem.FieldName = col.Name
        Dim GrpSumItem As New GridGroupSummaryItem With {.FieldName = col.Name}

        Select Case col.TotalType
            Case ReportColumn.Total.Sum
                SumItem.DisplayFormat = "{0}"
                SumItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            Case ReportColumn.Total.Average
                SumItem.DisplayFormat = "Average: {0}"
                SumItem.SummaryType = DevExpress.Data.SummaryItemType.Average
            Case ReportColumn.Total.Count
                SumItem.DisplayFormat = "Count of: {0}"
                SumItem.SummaryType = DevExpress.Data.SummaryItemType.Count
            Case ReportColumn.Total.Min
                SumItem.DisplayFormat = "Minimum: {0}"
                SumItem.SummaryType = DevExpress.Data.SummaryItemType.Min
            Case ReportColumn.Total.Max
                SumItem.DisplayFormat = "Maximum: {0}"
                SumItem.SummaryType = DevExpress.Data.SummaryItemType.Max
        End Select
        GridView1.Columns(col.Name).SummaryItem.Assign(SumItem)

        GrpSumItem.DisplayFormat = SumItem.DisplayFormat
        GrpSumItem.SummaryType = SumItem.SummaryType
        GrpSumItem.ShowInGroupColumnFooter = GridView1.Columns(col.Name)
        GridView1.GroupSummary.Add(GrpSumItem)
        GridControl1.RefreshDataSource()
        GridView1.OptionsView.ShowFooter = True
    End Sub


    ''' <summary>
    ''' Builds _colTypeList from two parallel attributes of data: value i of namePos names a column
    ''' and value i of typePos holds its type-code string. The helpers read sort, total and display
    ''' settings from that code, then the H, M and LU checks set hidden, multiline and lookup.
    ''' </summary>
    Private Sub SetColumnTypes(data As DynamicArray, namePos As Integer, typePos As Integer)

        _colTypeList = New List(Of ReportColumn)

        For i As Integer = 1 To data.DCount(namePos)
            Dim col As New ReportColumn With {.Name = data.Extract(namePos, i)}

            Dim dt = data.Extract(typePos, i)
            ApplySortSettings(col, dt)

            ApplyTotalSettings(col, dt)

            Call ApplyDisplayType(col, dt)

            col.Hidden = ContainsFlag(dt, "H")
            col.MultiLine = ContainsFlag(dt, "M")
            ' An E counts only at index 1 or later: "HE" gives 1 and is editable, "E" alone gives
            ' 0 and is not, and no E gives -1.
            col.AllowEdit = dt.IndexOf("E") >= 1

            ' Checked after ApplyDisplayType so LU overrides whatever display type the code set.
            If ContainsFlag(dt, "LU") Then
                col.DisplayTy = ReportColumn.DisplayType.Lookup
            End If

            _colTypeList.Add(col)
        Next i
    End Sub

    ''' <summary>
    ''' Fetches pages 2 to _PageCount with one server call each: temp3 carries the report name in
    ''' attribute 1 and the page number in attribute 2, WIN.REPORT.GETPAGE returns the page into
    ''' temp2, and BuildDataSet loads it. Both records are recreated for each page. With _PageCount
    ''' below 2 it only clears _BuildingTable and raises PopulateComplete; an error ends the loop
    ''' with neither step done.
    ''' </summary>
    Private Sub PopulatePages()
        Try
            For i = 2 To _PageCount
                dms.CreateRecordOnly("temp2")
                dms.CreateRecordOnly("temp3")
                dms.Data("temp3", 1, 0, 0) = _ReportName
                dms.Data("temp3", 2, 0, 0) = i
                dms.Record("temp2") = dms.CallProg("WIN.REPORT.GETPAGE", dms.Record("temp3"))
                dms.BuildDataSet("temp2")
            Next
            _BuildingTable = False
            RaiseEvent PopulateComplete(Me)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds footer and group totals for each grid column index in m_TotalCols, choosing the
    ''' kind from _DisplayDataType at that index. Example: entry "3" with type "decimal" becomes
    ''' DECIMAL and sums column 3 with format "{0}"; an empty type counts rows; a type lookup that
    ''' throws falls back to a sum; other names leave the item's defaults. GroupSummary is cleared
    ''' first so repeat calls do not stack, and each entry logs its own error and moves on.
    ''' </summary>
    Public Sub CalcTots()
        Try
            GridView1.GroupSummary.Clear()
            For Each w In m_TotalCols
                Try
                    Dim col As Integer = Integer.Parse(w)
                    Dim ColSumItem As New GridColumnSummaryItem
                    Dim GropSumItem As New GridGroupSummaryItem
                    Try
                        ' w is a String used as an array subscript, so it goes through implicit
                        ' conversion to an index.
                        If _DisplayDataType(w) = "" Then
                            ColSumItem.DisplayFormat = "Count of: {0}"
                            ColSumItem.SummaryType = DevExpress.Data.SummaryItemType.Count
                            GropSumItem.SummaryType = DevExpress.Data.SummaryItemType.Count
                        Else
                            Select Case _DisplayDataType(w).ToUpper
                                Case "DECIMAL"
                                    ColSumItem.DisplayFormat = "{0}"
                                    ColSumItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                                Case "BOOL"
                                    ColSumItem.DisplayFormat = "{0}"
                                    ColSumItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                                Case "AVERAGENUMBER"
                                    ColSumItem.DisplayFormat = "Average: {0}"
                                    ColSumItem.SummaryType = DevExpress.Data.SummaryItemType.Average
                                Case "MAXNUMBER"
                                    ColSumItem.DisplayFormat = "Maximum: {0}"
                                    ColSumItem.SummaryType = DevExpress.Data.SummaryItemType.Max
                                Case "MINNUMBER"
                                    ColSumItem.DisplayFormat = "Minimum: {0}"
                                    ColSumItem.SummaryType = DevExpress.Data.SummaryItemType.Min
                            End Select
                        End If
                    Catch ex As Exception
                        ColSumItem.DisplayFormat = "{0}"
                        ColSumItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    End Try
                    ' Columns(col) is by position in the column collection, so the stored indexes
                    ' must follow the order PopulateColumns produced.
                    ColSumItem.FieldName = GridView1.Columns(col).FieldName
                    GropSumItem.DisplayFormat = ColSumItem.DisplayFormat
                    GropSumItem.SummaryType = ColSumItem.SummaryType
                    GropSumItem.FieldName = ColSumItem.FieldName
                    GropSumItem.ShowInGroupColumnFooter = GridView1.Columns(col)
                    GridView1.Columns(col).SummaryItem.Assign(ColSumItem)
                    Try
                        GridView1.GroupSummary.Add(GropSumItem)
                        GridControl1.RefreshDataSource()
                    Catch ex As Exception
                    End Try
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_CalcTots - Error: " & ex.Message)
                End Try
            Next
            GridView1.OptionsView.ShowFooter = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Maps the grid's group footer mode to GroupFooterMode. VisibleIfExpanded and every other
    ''' non-hidden mode read back as Always, and setting IfExpanded stores VisibleAlways, so
    ''' IfExpanded never reads back as itself.
    ''' </summary>
    Public Property GroupSummary As GroupFooterMode
        Get
            Select Case GridView1.OptionsView.GroupFooterShowMode
                Case GroupFooterShowMode.Hidden
                    Return GroupFooterMode.Hidden
                Case GroupFooterShowMode.VisibleAlways
                    Return GroupFooterMode.Always
                Case GroupFooterShowMode.VisibleIfExpanded
                    Return GroupFooterMode.Always
                Case Else
                    Return GroupFooterMode.Always
            End Select
        End Get

        Set(value As GroupFooterMode)
            Select Case value
                Case GroupFooterMode.Hidden
                    GridView1.OptionsView.GroupFooterShowMode = GroupFooterShowMode.Hidden
                Case GroupFooterMode.Always
                    GridView1.OptionsView.GroupFooterShowMode = GroupFooterShowMode.VisibleAlways
                Case GroupFooterMode.IfExpanded
                    GridView1.OptionsView.GroupFooterShowMode = GroupFooterShowMode.VisibleAlways
                Case Else
                    'Do Nothing
            End Select
        End Set
    End Property


    ''' <summary>
    ''' Runs the export on a new single-threaded-apartment thread, which the Windows file dialog
    ''' requires; the call returns at once without waiting for the export.
    ''' </summary>
    Public Sub ExportCsv()
        Dim myThread As New System.Threading.Thread(AddressOf AsyExportCsv)
        myThread.SetApartmentState(System.Threading.ApartmentState.STA)
        myThread.Start()
    End Sub

    ''' <summary>
    ''' Refuses the export when the user's privilege record, copied into the "Privilege" record, has
    ''' 3535 in attribute 2. Otherwise it asks for a path, creates or truncates the file by writing
    ''' the empty memory stream, closes it and passes the name to the ExportCsv overload with False.
    ''' Errors are shown as messages, since an exception left unhandled on this thread would end the
    ''' process.
    ''' </summary>
    Public Sub AsyExportCsv()
        Try
            dms.CreateRecordOnly("Privilege")
            dms.Record("Privilege").StringVal = Extensions.[Global].DmsUser.PrivilegeRecord
            Dim pos = dms.locate("Privilege", "3535", 2, 0)
            If pos Then
                clsDmsData.DmsMsgbox("You currently do not have sufficient access rights or privileges to export this report, please consult your systems administrator for further assistance.", MsgBoxStyle.Exclamation, "Login")
                Exit Sub
            End If
            Dim mStream As New MemoryStream

            ' A local dialog, separate from the form's SaveFileDialog1 that ExportXlsx uses.
            Dim SaveFileDialog1 As New SaveFileDialog
            SaveFileDialog1.InitialDirectory = "c:\"
            SaveFileDialog1.Filter = "CSV File (*.csv)|*.csv"
            SaveFileDialog1.ShowHelp = True
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                Dim imgStream1 As Stream = SaveFileDialog1.OpenFile()
                mStream.Position = 0     ' <=== Needed.
                mStream.WriteTo(imgStream1)
                imgStream1.Close()
                Call ExportCsv(SaveFileDialog1.FileName, False)
            End If
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Set True while XLSX and XML exports run; only their successful paths set it back to False,
    ''' so a refusal, cancel or error leaves it True.
    ''' </summary>
    Dim _ExportInProgress As Boolean

    Public Property ExportInProgress As Boolean
        Get
            Return _ExportInProgress
        End Get
        Set(value As Boolean)
            _ExportInProgress = value
        End Set
    End Property
    ''' <summary>
    ''' Uses the form's SaveFileDialog1, reset first so the filter, title and file name from earlier
    ''' use are cleared. With OverwritePrompt off, an existing file is replaced without asking.
    ''' After writing, the file is opened in its associated application.
    ''' </summary>
    Public Sub ExportXlsx()
        Try

            ExportInProgress = True

            dms.CreateRecordOnly("Privilege")
            dms.Record("Privilege").StringVal = Extensions.[Global].DmsUser.PrivilegeRecord
            Dim pos = dms.locate("Privilege", "3535", 2, 0)
            If pos Then
                clsDmsData.DmsMsgbox("You currently do not have sufficient access rights or privileges to export this report, please consult your systems administrator for further assistance.", MsgBoxStyle.Exclamation, "Login")
                Exit Sub
            End If
            Dim mStream As New MemoryStream

            With SaveFileDialog1
                .Reset()
                .Filter = "Excel File (*.xlsx)|*.xlsx"
                .Title = "Save Excel File"
                .ShowHelp = True
                .CreatePrompt = False
                .OverwritePrompt = False
                .ShowDialog()
            End With


            ' The dialog result is ignored; because Reset emptied FileName, a cancel leaves it
            ' empty and nothing is written.
            If SaveFileDialog1.FileName <> "" Then


                ' Opening creates or truncates the file, and the handle is closed before
                ' ExportToXlsx writes to the same path.
                Dim imgStream1 As Stream = SaveFileDialog1.OpenFile()
                mStream.Position = 0     ' <=== Needed.
                mStream.WriteTo(imgStream1)
                imgStream1.Close()
                GridView1.ExportToXlsx(SaveFileDialog1.FileName)

                ExportInProgress = False
                Try

                    ' Process.Start with a file path opens it with the application registered for
                    ' .xlsx; a failure is reported, and the written file stays as it is.
                    System.Diagnostics.Process.Start(SaveFileDialog1.FileName)
                Catch ex As Exception
                    clsDmsData.DmsMsgbox("Error: " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                End Try

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds a unique name from Path.GetTempFileName, which also creates an empty .tmp file in the
    ''' system temp folder. It keeps the part before the first dot and adds .xml, so "tmp3F2A.tmp"
    ''' becomes "tmp3F2A.xml" in TempDocsDirectory, then passes that path to the ExportXml overload.
    ''' Errors are swallowed and leave ExportInProgress True.
    ''' </summary>
    Public Sub ExportXml()
        Try

            ExportInProgress = True

            Dim fle = Path.GetFileName(Path.GetTempFileName).Split("."c)(0) & ".xml"
            ExportXml(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, fle))

            ExportInProgress = False
        Catch ex As Exception
        End Try
    End Sub

End Class
