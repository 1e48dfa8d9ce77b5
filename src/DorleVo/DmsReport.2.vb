' Wraps a DevExpress GridControl that can switch between the grid view GridView1 and two tile
' views, and exposes its data, focus, selection and cells through properties and methods. Nearly
' every member catches its own exceptions, logs them through clsDmsData.LogError and returns a
' fallback such as 0, -1, Nothing or String.Empty instead of throwing. Rows are addressed in three
' ways: row handles, visible indices and data-source indices, and each member converts between
' them with GridView1. Reading Row stores the focused handle in _rowSelected, and CurrentRow,
' CurrentRowSort and Bookmark read that stored handle afterwards. Data arrives as a DataView,
' either assigned directly or built by PopulateToDynArray, and AddRow and DeleteRow edit that
' view's underlying table.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Tile
Imports System.Drawing
Imports DevExpress.Data

Partial Public Class DmsReport
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Set to Nothing by ForceRefresh just before Refreshdata runs; no other code in this class
    ''' reads or writes it.
    ''' </summary>
    Private _BoundArray As String

    ''' <summary>
    ''' Only the setter writes _editable, and it writes GridView1.OptionsBehavior.Editable in the
    ''' same step, so the getter reports the last value assigned through this property.
    ''' </summary>
    Public Property AllowUpdate() As Boolean
        Get
            Try
                Return _editable
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_AllowUpdate - Error: " & ex.Message)
                Return False
            End Try
        End Get
        Set(ByVal value As Boolean)
            Try
                _editable = value
                GridView1.OptionsBehavior.Editable = value
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_AllowUpdate - Error: " & ex.Message)
            End Try
        End Set
    End Property
    Public Property GroupBar() As Boolean
        Get
            Try
                Return _showGroup
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_GroupBar - Error: " & ex.Message)
                Return False
            End Try
        End Get
        Set(ByVal value As Boolean)
            ' The field is assigned before the Try, so the getter returns the requested value even
            ' when changing the view fails below.
            _showGroup = value
            Try
                If value Then
                    ' The cast only succeeds while the main view is a GridView; after SetTcardView
                    ' or a switch to the tile style it throws, and the error is logged and the
                    ' group panel left unchanged.
                    CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowGroupPanel = True
                Else
                    CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowGroupPanel = False
                End If
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_GroupBar - Error: " & ex.Message)
            End Try
        End Set
    End Property

    Public Property FilterBar() As Boolean
        Get
            Try
                Return _showFilter
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_FilterBar - Error: " & ex.Message)
                Return False
            End Try
        End Get
        Set(ByVal value As Boolean)
            _showFilter = value
            Try
                If value Then
                    ' Unlike GroupBar, this always targets GridView1, so it takes effect even
                    ' while a tile view is the main view and shows once the grid view is restored.
                    GridView1.OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.ShowAlways
                Else
                    GridView1.OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
                End If
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_FilterBar - Error: " & ex.Message)
            End Try
        End Set
    End Property

    Public Property DataView As DataView
        Get
            Try
                ' Returns Nothing when no data source is set; a data source of any other type
                ' makes the cast throw, which is logged and also yields Nothing.
                Return CType(GridControl1.DataSource, DataView)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DataView - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(ByVal value As DataView)
            Try
                GridControl1.DataSource = value
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DataView - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Counts data rows that pass the current filter, without group rows, whereas VisibleRows uses
    ''' RowCount, which also counts visible group rows.
    ''' </summary>
    Public ReadOnly Property DataRowCount As Integer
        Get
            Try
                Return GridView1.DataRowCount
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DataRowCount - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property

    Public ReadOnly Property SelectedRowsCount As Integer
        Get
            Try
                Return GridView1.SelectedRowsCount
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_SelectedRowsCount - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Reads the focused row directly from the view, so unlike CurrentRowSort it does not depend on
    ''' Row having been read first.
    ''' </summary>
    Public ReadOnly Property SelectedRowIndex As Integer
        Get
            Try
                Return GridView1.GetFocusedDataSourceRowIndex
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_SelectedRowIndex - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property

    Public Property DmsDataControl As clsDmsData
        Get
            Try
                Return dms
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DmsDataControl - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(ByVal value As clsDmsData)
        End Set
    End Property

    ''' <summary>
    ''' Uses the handle stored by the last read of Row, so read Row first to capture the current
    ''' focus.
    ''' </summary>
    Public ReadOnly Property CurrentRow As Integer
        Get
            Try
                Return GridView1.GetVisibleIndex(_rowSelected)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_CurrentRow - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property
    Public ReadOnly Property CurrentRowSort As Integer
        Get
            Try
                Return GridView1.GetDataSourceRowIndex(_rowSelected)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_CurrentRow - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property

    Public ReadOnly Property SelectedRows As List(Of Integer)
        Get
            Try
                Dim sRows As New List(Of Integer)
                ' Selected row handles are converted to visible indices, so with a sorted or
                ' grouped view the result is a list of screen positions rather than positions in
                ' the DataView.
                Dim arRows() As Integer = GridView1.GetSelectedRows()

                sRows.AddRange(arRows.Select(Function(hndl) GridView1.GetVisibleIndex(hndl)))
                Return sRows
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_SelectedRows - Error: " & ex.Message)
                Return Nothing
            End Try

        End Get
    End Property

    Public ReadOnly Property Row As Integer
        Get
            Try
                ' Reading this property stores the focused handle as a side effect that
                ' CurrentRow, CurrentRowSort and Bookmark later depend on.
                _rowSelected = GridView1.FocusedRowHandle
                Return GridView1.GetVisibleIndex(_rowSelected)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Row - Error: " & ex.Message)
                Return -1
            End Try
        End Get
    End Property

    ''' <summary>
    ''' As the default property, report(row, "Col") calls this; RowNo is treated as a row handle,
    ''' converted to a data-source index and back to a handle, and the resulting handle is also kept
    ''' in _currRowHandle.
    ''' </summary>
    Default Public Property ItemSorted(ByVal RowNo As Integer, ByVal ColName As String) As String
        Get
            Try
                Dim rowhandle As Integer = GridView1.GetDataSourceRowIndex(RowNo)
                _currRowHandle = GridView1.GetRowHandle(rowhandle)
                Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns(ColName)

                Return CStr(GridView1.GetRowCellValue(_currRowHandle, col))
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Item - Error: " & ex.Message)
                Return String.Empty
            End Try
        End Get


        Set(ByVal value As String)
            Try
                Dim rowhandle As Integer = GridView1.GetDataSourceRowIndex(RowNo)
                _currRowHandle = GridView1.GetRowHandle(rowhandle)
                Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns(ColName)
                GridView1.SetRowCellValue(_currRowHandle, col, value)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Item - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' RowNo here is a data-source index: the getter reads by list position regardless of sorting,
    ''' and the setter converts that position to a row handle before writing.
    ''' </summary>
    Public Property Item(ByVal RowNo As Integer, ByVal ColName As String) As String
        Get
            Try
                Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns(ColName)

                ' A DBNull cell makes CStr throw, so an empty database value is logged and
                ' returned as String.Empty.
                Return CStr(GridView1.GetListSourceRowCellValue(RowNo, col))
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Item - Error: " & ex.Message)
                Return String.Empty
            End Try
        End Get
        Set(ByVal value As String)
            Try
                Dim rowhandle As Integer = RowNo
                _currRowHandle = GridView1.GetRowHandle(rowhandle)
                Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns(ColName)
                GridView1.SetRowCellValue(_currRowHandle, col, value)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Item - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Converts a row handle into its index in the data source; -1 signals failure, the same value
    ''' the view uses for an invalid row.
    ''' </summary>
    Public ReadOnly Property RowBookmark(ByVal RowNo As Integer) As Integer
        Get
            Try
                Return GridView1.GetDataSourceRowIndex(RowNo)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_RowBookmark - Error: " & ex.Message)
                Return -1
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same conversion as RowBookmark, applied to the handle stored by Row, but it returns 0
    ''' instead of -1 on error, which cannot be told apart from the first data row.
    ''' </summary>
    Public ReadOnly Property Bookmark As Integer
        Get
            Try
                Return GridView1.GetDataSourceRowIndex(_rowSelected)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Bookmark - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property

    Public ReadOnly Property Bookmark(ByVal RowNo As Integer) As Integer
        Get
            Try
                Return GridView1.GetDataSourceRowIndex(RowNo)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Bookmark - Error: " & ex.Message)
                Return -1
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the view's row object for the handle, for a DataView source a DataRowView; on error
    ''' it returns String.Empty, so callers should check the type before casting.
    ''' </summary>
    Public ReadOnly Property Item(ByVal RowNo As Integer) As Object
        Get
            Try
                Dim rowhandle As Integer = GridView1.GetDataSourceRowIndex(RowNo)
                _currRowHandle = GridView1.GetRowHandle(rowhandle)
                Return GridView1.GetRow(_currRowHandle)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Item - Error: " & ex.Message)
                Return String.Empty
            End Try
        End Get

    End Property

    ''' <summary>
    ''' Same addressing as the column-name overload, but the column is taken by its position in
    ''' GridView1.Columns, and the getter returns Nothing instead of String.Empty on failure.
    ''' </summary>
    Public Property Item(ByVal RowNo As Integer, ByVal ColNo As Integer) As String
        Get
            Try
                Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns(ColNo)

                Return CStr(GridView1.GetListSourceRowCellValue(RowNo, col))

            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Item - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get

        Set(ByVal value As String)
            Try
                Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns(ColNo)
                GridView1.SetRowCellValue(GridView1.GetRowHandle(RowNo), col, value)

            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Item - Error: " & ex.Message)

            End Try
        End Set
    End Property

    Public Property Splits(ByVal Index As Integer) As Split
        Get
            Return New Split(GridView1)
        End Get
        Set(Value As Split)

        End Set
    End Property

    ''' <summary>
    ''' RowCount includes group rows, so on a grouped grid this is larger than DataRowCount.
    ''' </summary>
    Public ReadOnly Property VisibleRows() As Integer
        Get
            Try
                Return GridView1.RowCount
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_VisibleRows - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Builds an expression-based rule from the ConditionalFormatting settings without adding it to
    ''' the view; any exception is swallowed and the rule is returned as far as it was configured.
    ''' </summary>
    Public Function GridFormatRule(ByVal gfRule As ConditionalFormatting) As GridFormatRule
        Dim ruleGrid As New GridFormatRule()
        Try
            Dim ruleExpr As New FormatConditionRuleExpression

            ruleGrid.Column = GridView1.Columns(gfRule.colName)

            ruleGrid.ApplyToRow = gfRule.ApplyToRow
            ruleExpr.Appearance.BackColor = gfRule.BColour
            ruleExpr.Appearance.ForeColor = gfRule.FColour
            ruleExpr.Expression = gfRule.Expression
            ruleGrid.Rule = ruleExpr
        Catch ex As Exception
        End Try
        Return ruleGrid
    End Function

    Public Sub ClearFormatRules()
        GridView1.FormatRules.Clear()
    End Sub

    ''' <summary>
    ''' Each call adds a new rule, so rules accumulate until ClearFormatRules; with applyToRow True
    ''' the colours cover the whole row when the expression is true, e.g. expression "[Qty] &gt; 10"
    ''' on column "Qty".
    ''' </summary>
    Public Sub SetConditionalFormatting(colname As String, expression As String, fColour As Color, bColour As Color, _
                                        Optional applyToRow As Boolean = True)
        'This is the simplest way to do it
        Dim gfRule As New ConditionalFormatting
        gfRule.colName = colname
        gfRule.Expression = expression
        gfRule.BColour = bColour
        gfRule.FColour = fColour
        gfRule.ApplyToRow = applyToRow

        Me.GridView1.FormatRules.Add(GridFormatRule(gfRule))
    End Sub

    Public Property MainView As BaseView

        Get
            Return GridControl1.MainView
        End Get
        Set(value As BaseView)
            GridControl1.MainView = value
        End Set
    End Property

    ''' <summary>
    ''' Status text is shown from its second hyphen-separated part: "2-Open" shows "Open" and
    ''' "A-B-C" shows "B"; text without a hyphen makes s(1) throw, and the exception is swallowed so
    ''' the original text stays.
    ''' </summary>
    Private Sub TcardView_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles TcardView.CustomColumnDisplayText
        Try
            If e.Column.FieldName = "Status" Then
                Dim s() = e.DisplayText.Split("-"c)
                e.DisplayText = s(1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TcardView_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TcardView.ItemClick
        RaiseEvent TCardClicked(sender, e)
    End Sub
    Private _toolTipController As ToolTipController
    Public Property ToolTipController() As ToolTipController
        Get
            Return Me._toolTipController
        End Get
        Set(ByVal value As ToolTipController)
            Me._toolTipController = value
            GridControl1.ToolTipController = value
        End Set
    End Property

    Public Sub SetTcardView()
        Me.GridControl1.MainView = Me.TcardView
        ' Setting the tile view as main view also filters it so rows whose StatusCode is '0' or
        ' '1.5' are hidden; SetDefaultView swaps back to GridView1 but leaves this filter on
        ' TcardView.
        Me.TcardView.ActiveFilterString = "[StatusCode] <> '0' AND [StatusCode] <> '1.5'"
    End Sub

    Public Sub SetDefaultView()
        Me.GridControl1.MainView = Me.GridView1
    End Sub


    Public Property MainViewStyle As ViewStyles
        Get

        End Get
        Set(value As ViewStyles)
            ' The Tile style selects TileView1, a different view from the TcardView used by
            ' SetTcardView; any other style leaves the main view unchanged.
            Select Case value
                Case ViewStyles.Grid
                    GridControl1.MainView = GridView1
                Case ViewStyles.Tile
                    Me.GridControl1.MainView = Me.TileView1
                Case Else

            End Select
        End Set

    End Property

    Public Sub SetRowColour(Colour As System.Drawing.Color)

    End Sub

    Public Sub SetRowBackColour(RowIndex As Integer, Colour As System.Drawing.Color)

        Dim Row = GridView1.GetRow(RowIndex)

    End Sub

    ''' <summary>
    ''' Values fill the table's columns in order, and the new row is added to the DataView's table,
    ''' so the view's filter and sort apply to it.
    ''' </summary>
    Public Sub AddRow(ByVal values() As String)
        Try
            Dim view As DataView = TryCast(GridControl1.DataSource, DataView)
            If view Is Nothing Then Return

            Dim dataRow As DataRow = view.Table.NewRow()
            ' Extra values are ignored and missing ones leave later columns at their defaults: 5
            ' values into a 3-column table use only the first 3, and 2 values leave the third
            ' column empty.
            Dim itemCount As Integer = Math.Min(values.Length, view.Table.Columns.Count)

            For i As Integer = 0 To itemCount - 1
                dataRow(i) = values(i)
            Next

            view.Table.Rows.Add(dataRow)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_AddRow - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' rowNo is a data-source index; the row is found in the table by its first-column value rather
    ''' than by position.
    ''' </summary>
    Public Sub DeleteRow(ByVal rowNo As Integer)
        Try
            Dim view As DataView = TryCast(GridControl1.DataSource, DataView)
            If view Is Nothing OrElse GridView1.Columns.Count = 0 Then Return

            Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns(0)
            Dim value = GridView1.GetListSourceRowCellValue(rowNo, col)
            If value Is Nothing Then Return

            ' Rows are matched by the text of column 0, so when several rows share that value the
            ' first one in table order is removed; rows already marked Deleted are skipped because
            ' reading them would throw.
            For Each row As DataRow In view.Table.Rows
                If row.RowState <> DataRowState.Deleted AndAlso row(0).ToString() = value.ToString() Then
                    view.Table.Rows.Remove(row)
                    ' Leaving the loop right after Remove means the row collection is not
                    ' enumerated again after it has changed.
                    Exit For
                End If
            Next
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_DeleteRow - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing first leaves this column as the only sort key, and TopRowIndex 0 scrolls back to
    ''' the first row; SortDescending works the same way.
    ''' </summary>
    Public Sub SortAscending(ByVal ColNo As Integer)
        Try
            GridView1.ClearSorting()
            GridView1.Columns(ColNo).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            GridView1.TopRowIndex = 0
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_SortAscending - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub SortDescending(ByVal ColNo As Integer)
        Try
            GridView1.ClearSorting()
            GridView1.Columns(ColNo).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            GridView1.TopRowIndex = 0
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_SortDescending - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A colNo beyond the column count is still recorded in the set, but no column is switched to
    ''' custom sorting for it.
    ''' </summary>
    Public Sub SetColumnAsNumericSort(ByVal colNo As Integer)
        If colNo < GridView1.Columns.Count Then GridView1.Columns(colNo).SortMode = DevExpress.XtraGrid.ColumnSortMode.Custom

        ' The handler is attached only when this call takes the set from empty to one entry, so
        ' repeated or later columns share one subscription instead of attaching it again.
        If _numericSortColumns.Add(colNo) AndAlso _numericSortColumns.Count = 1 Then
            AddHandler GridView1.CustomColumnSort, AddressOf OnNumericColumnSort
        End If
    End Sub

    ''' <summary>
    ''' Columns are matched by AbsoluteIndex, i.e. the same position in GridView1.Columns that was
    ''' passed to SetColumnAsNumericSort.
    ''' </summary>
    Private Sub OnNumericColumnSort(ByVal sender As Object, ByVal e As CustomColumnSortEventArgs)
        Dim col = e.Column.AbsoluteIndex
        If _numericSortColumns.Contains(col) Then
            Dim val1 As String = If(e.Value1 Is Nothing, String.Empty, e.Value1.ToString())
            Dim num1 As Decimal
            Dim val2 As String = If(e.Value2 Is Nothing, String.Empty, e.Value2.ToString())
            Dim num2 As Decimal

            ' Both values must parse as Decimal under the current culture: "9" and "10" then sort
            ' as 9 before 10 rather than as text; if either fails, Handled stays False and the
            ' grid falls back to its default comparison.
            If Decimal.TryParse(val1, num1) AndAlso Decimal.TryParse(val2, num2) Then
                e.Result = num1.CompareTo(num2)
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a "details" record in dms and binds it: entry 1 holds the headings, entry 2 the data
    ''' types, and each later entry one data line; it has no Try, so any error reaches the caller.
    ''' </summary>
    Public Sub PopulateToDynArray(ByVal record As PrideRel.DynamicArray, ByVal amcList() As Integer, ByVal headingList() As String, ByVal dataTypes() As String)

        dms.CreateRecordOnly("dataLine")
        Dim s() As String

        dms.CreateRecordOnly("recordData")
        dms.record("recordData") = record
        s = dms.record("recordData").StringVal.Split(clsDmsData.AM)

        dms.CreateRecordOnly("details")

        'put the heading lines first
        Dim xx As Integer
        ' headingList sets the column count here, so dataTypes must be at least as long as
        ' headingList.
        For x As Integer = 1 To headingList.Count
            dms.data("details", 1, x) = headingList(x - 1)
            dms.data("details", 2, x) = dataTypes(x - 1)
        Next
        ' Data lines start at entry 3, right after the two heading entries, and xx advances by one
        ' per line.
        xx = 2
        'now add each of the data value lines
        For i As Integer = 1 To dms.Dcount("recordData", amcList(0))
            xx += 1
            ' The number of lines comes from Dcount on amcList(0), so amcList must not be empty;
            ' column j of line i takes item i of the attribute amcList(j - 1) in recordData.
            For j As Integer = 1 To amcList.Count
                dms.data("details", xx, j) = dms.data("recordData", amcList(j - 1), i)
            Next
            s = dms.record("details").StringVal.Split(clsDmsData.AM)
        Next
        s = dms.record("details").StringVal.Split(clsDmsData.AM)

        ' add a DataView for the details record
        Dim dv As DataView = dms.GetDataSet(dms.record("details")).Tables(0).DefaultView
        ' The finished details record is converted to a data set and its first table's default
        ' view becomes the data source.
        Me.DataSource = dv


    End Sub

    ''' <summary>
    ''' Clears _BoundArray so it is Nothing when Refreshdata runs; any exception from the refresh is
    ''' swallowed without logging.
    ''' </summary>
    Public Sub ForceRefresh()
        Try
            _BoundArray = Nothing
            Me.Refreshdata()
        Catch ex As Exception

        End Try
    End Sub

End Class
