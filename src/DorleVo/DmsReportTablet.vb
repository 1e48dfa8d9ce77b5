' Wraps a DevExpress grid as a report control that fills itself from the clsDmsData object held in
' dms and offers the host form row, column, sort, total, export and clipboard helpers. Data
' arrives in one of two ways. PopulateCall asks the server program WIN.REPORT.POPULATE for the
' first page, and a background thread fetches any further pages and merges them into DmsDataSet.
' PopulateToDynArray and Refreshdata instead copy chosen fields of an existing record into a
' temporary table. Both paths go through PopulateDataSet, which turns the second line of that
' table into per-column flags, and SetupTable, which applies those flags as hiding, date formats,
' sorting and footer totals via CalcTots.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports PrideRel
Imports System.IO
''' <summary>
''' The IDmsControl contract is met through DmsDataControl, so a host can hand in a shared
''' clsDmsData; when none is given, RemoteCall creates one the first time PopulateCall runs.
''' </summary>
Public Class DmsReportTablet
    Implements IDmsControl
    ''' <summary>
    ''' The most recent page-loading thread; PopulateCall aborts it before a new load starts its
    ''' own.
    ''' </summary>
    Private ThreadPopulate As Threading.Thread
    ''' <summary>
    ''' Every page-loading thread started by this control, kept so Dispose can abort any still
    ''' running; entries are not removed when a thread finishes.
    ''' </summary>
    Private _threadsLaunched As New List(Of Threading.Thread)
    Private _sortedRowZero As Integer = -1
    ''' <summary>
    ''' Row handle worked out by the Item accessors from a caller's index; gridview1_StartSorting
    ''' unselects this row before a sort reorders the view.
    ''' </summary>
    Private _currRowHandle As Integer = -1
    ''' <summary>
    ''' Grid row handle, not a visible or data-source index, of the row last clicked, double-clicked
    ''' or read through Row; Bookmark, CurrentRow and CurrentVisibleRowIndex convert it on demand,
    ''' so it keeps pointing at the same record after re-sorting.
    ''' </summary>
    Private _rowSelected As Integer = 0
    ''' <summary>
    ''' Visible column index under the pointer at the last mouse-up over a data cell, exposed
    ''' through CurrentColSelected.
    ''' </summary>
    Private _colSelected As Integer = 0
    ''' <summary>
    ''' Program name and parameters of the last PopulateCall, kept so RemoteCall can build the
    ''' request without arguments.
    ''' </summary>
    Private PopulateParams As DynamicArray
    Private PopulateProgName As String = String.Empty
    ''' <summary>
    ''' Report name returned by the server with the first page; PopulatePages sends it with each
    ''' later page number to fetch the rest.
    ''' </summary>
    Private _ReportName As String = String.Empty
    ''' <summary>
    ''' Zero-based grid column indexes whose type code contains H, rebuilt on each PopulateDataSet
    ''' and applied by SetupTable.
    ''' </summary>
    Private _HiddenCols() As String
    ''' <summary>
    ''' Display kind per zero-based column, such as Short Date or Decimal; the array only grows as
    ''' far as the last flagged column, so later columns have no entry and unflagged gaps hold
    ''' Nothing.
    ''' </summary>
    Private _DisplayDataType() As String
    ''' <summary>
    ''' Sort instruction taken from the type codes: a bare index such as 2 sorts ascending, a D
    ''' prefix such as D2 sorts descending, and empty means no sort.
    ''' </summary>
    Private _SortColumn As String = String.Empty
    ''' <summary>
    ''' Record name and the three parallel arrays passed to PopulateToDynArray; element k of each
    ''' array gives the source field, heading and type code of grid column k+1.
    ''' </summary>
    Private _RecordName As String
    Private _AmcList() As Integer
    Private _HeadingList() As String
    Private _DataTypes() As String
    ''' <summary>
    ''' String image of the source record at the last build; Refreshdata rebuilds only when the
    ''' record's current image differs, and ForceRefresh clears it to force a rebuild.
    ''' </summary>
    Private _BoundArray As String
    ''' <summary>
    ''' Number of pages the server reports for the current report; above 1, PopulateCall hands pages
    ''' 2 onwards to a background thread.
    ''' </summary>
    Private _PageCount As Integer = 0
    ''' <summary>
    ''' Integer copies of the total column indexes gathered alongside totalColumns in
    ''' PopulateDataSet.
    ''' </summary>
    Private _subTots() As Integer
    ''' <summary>
    ''' Declared WithEvents so that Refreshdata runs whenever this object raises RefreshData.
    ''' </summary>
    Private WithEvents dms As clsDmsData
    Private m_Totals() As Decimal
    ''' <summary>
    ''' Column indexes, as strings, that CalcTots gives footer and group summaries; set through
    ''' TotalCols.
    ''' </summary>
    Private m_TotalCols() As String
    ''' <summary>
    ''' Modifier key state captured by the grid's key handlers on each key down and key up.
    ''' </summary>
    Private CtrlPressed As Boolean
    Private ShiftPressed As Boolean
    Private _splits As List(Of Split)
    ''' <summary>
    ''' Backing fields for the option properties; each setter stores the value and mirrors it onto
    ''' GridView1, and each getter returns the field, not the view's current setting.
    ''' </summary>
    Private _showFilter As Boolean = False
    Private _showGroup As Boolean = False
    Private _lookAndFeel As PaintStyle = DmsReportTablet.PaintStyle.UltraFlat
    Private _allowSort As Boolean = False
    Private _allowColMove As Boolean = False
    Private _scrollTrack As Boolean = False
    Private _editable As Boolean = False
    Private _alternatingRows As Boolean = False
    Private _multiSelectRows As Boolean = False
    ''' <summary>
    ''' Raised once all pages are loaded; for a multi-page report it is raised from the background
    ''' thread, so handlers that touch controls must marshal to the UI thread.
    ''' </summary>
    Event PopulateComplete(Sender As DmsReportTablet)
    ''' <summary>
    ''' Both row events carry a data-source index from GetDataSourceRowIndex, not a visible
    ''' position, so the number stays tied to the same record after sorting or filtering.
    ''' </summary>
    Event RowSelected(ByVal RowNo As Integer)
    Event RowClicked(ByVal rowno As Integer)
    Event RowColChange(ByVal Sender As Object, e As RowColChangeEventArgs)
    Event FetchRowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs)
    Event FetchCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs, ByVal CellText As String)
    Event CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
    Event CustomRowCellEdit(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs)
    Event CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)

    ''' <summary>
    ''' DataSet built from the temporary record; later pages are merged into it, and ExportXml
    ''' writes all of it.
    ''' </summary>
    Friend DmsDataSet As DataSet
    ''' <summary>
    ''' View over the first table, which the grid is bound to; replaced on each PopulateDataSet and
    ''' set to an empty view when RemoteCall fails.
    ''' </summary>
    Friend DmsDataView As DataView

    ''' <summary>
    ''' True from the start of PopulateCall until every page has arrived; while it is set,
    ''' gridview1_RowStyle does not raise FetchRowStyle.
    ''' </summary>
    Private _BuildingTable As Boolean = False
    ''' <summary>
    ''' Visible index of the previously focused row, which gridview1_FocusedRowChanged reports as
    ''' the earlier row; it starts at -1, so the first change reports -1.
    ''' </summary>
    Private prevIn As Integer = -1

    ''' <summary>
    ''' Pins a column to the left edge so it stays in place during horizontal scrolling; an invalid
    ''' index is swallowed without logging.
    ''' </summary>
    Public Sub AnchorColumn(ByVal ColIndex As Integer, ByVal Anchored As Boolean)
        Try
            If Anchored Then
                GridView1.Columns.Item(ColIndex).Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
            Else
                GridView1.Columns.Item(ColIndex).Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fitting the columns to the view width first and then best-fitting lets each column's content
    ''' decide its share of the available width.
    ''' </summary>
    Public Sub AutoWidthColumn()
        Try
            GridView1.OptionsView.ColumnAutoWidth = True
            GridView1.BestFitColumns()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The per-column edit flag only has an effect while AllowUpdate has made the whole view
    ''' editable; PopulateDataSet calls this for every column, so each reload resets every column
    ''' from its B flag.
    ''' </summary>
    Public Sub EditColumn(ByVal ColIndex As Integer, ByVal show As Boolean)
        Try
            If show Then
                GridView1.Columns.Item(ColIndex).OptionsColumn.AllowEdit = True
            Else
                GridView1.Columns.Item(ColIndex).OptionsColumn.AllowEdit = False
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shows only rows whose named column is true; for a column Paid the filter string is [Paid] =
    ''' True. Any earlier filter is replaced, not combined.
    ''' </summary>
    Public Sub FilterView(ByVal column As String)
        Try
            GridView1.Columns.Item(column).FilterMode = ColumnFilterMode.DisplayText
            GridView1.ActiveFilterString = "[" & column & "] = True"
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Removes the active filter criteria, undoing FilterView or any filter the user set.
    ''' </summary>
    Public Sub ClearFilterView()
        Try
            GridView1.ActiveFilter.Clear()
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' RowCount counts every row currently shown, group rows included, whereas DataRowCount counts
    ''' only the data rows that pass the filter.
    ''' </summary>
    Public ReadOnly Property VisibleRowCount() As Integer
        Get
            Try
                Return GridView1.RowCount
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_VisibleRowCount - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Converts the stored handle to its current on-screen position; while no row has been chosen
    ''' the handle stays 0, which is the first data row.
    ''' </summary>
    Public ReadOnly Property CurrentVisibleRowIndex() As Integer
        Get
            Try
                Return (GridView1.GetVisibleIndex(_rowSelected))
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_CurrentVisibleRowIndex - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property
    Public Enum FocussedRowStyle
        Dotted
        Solid
    End Enum
    ''' <summary>
    ''' Solid makes the focused row use the border colour from its appearance settings; Dotted stops
    ''' using it.
    ''' </summary>
    Public Sub SetRowFocusRect(ByVal Stylie As FocussedRowStyle)
        Try
            If Stylie = FocussedRowStyle.Solid Then
                GridView1.Appearance.FocusedRow.Options.UseBorderColor = True
            Else
                GridView1.Appearance.FocusedRow.Options.UseBorderColor = False
            End If

        Catch

        End Try
    End Sub
    Public Property ShowSelectedCell() As Boolean
        Get
            Return GridView1.OptionsSelection.EnableAppearanceFocusedCell
        End Get
        Set(ByVal value As Boolean)
            GridView1.OptionsSelection.EnableAppearanceFocusedCell = value
        End Set
    End Property
    Public Property AutoFilter() As Boolean
        Get
            Return GridView1.OptionsView.ShowAutoFilterRow
        End Get
        Set(ByVal value As Boolean)
            GridView1.OptionsView.ShowAutoFilterRow = value
        End Set
    End Property
    ''' <summary>
    ''' Returns the raw row handle rather than a position; callers who want a display position use
    ''' CurrentVisibleRowIndex.
    ''' </summary>
    Public ReadOnly Property CurrentVisibleRowHandle() As Integer
        Get
            Try
                Return _rowSelected
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_CurrentVisibleRowHandle - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Only CalcTots reads this, so a new value appears in the footer after the next CalcTots or
    ''' SetupTable.
    ''' </summary>
    Public WriteOnly Property TotalCols() As String()
        Set(ByVal value As String())
            Try
                m_TotalCols = value
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_TotalCols - Error: " & ex.Message)
            End Try
        End Set
    End Property

    Public Property WrapCellPointer As Boolean
    Public Property MarqueeStyle As Object
    Public Property Heading As String
    Public Property GroupByCaption As String
    Public Property AllowUpdateOnBlur As Boolean
    Public ReadOnly Property CurrentColSelected() As Integer
        Get
            Try
                Return _colSelected
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_CurrentColSelected - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Turns the even-row and odd-row appearances on or off together, so the alternating colours
    ''' come from the two appearance settings on the view.
    ''' </summary>
    Public Property AlternatingRows() As Boolean
        Get
            Try
                Return _alternatingRows
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_AlternatingRows - Error: " & ex.Message)
                Return False
            End Try
        End Get
        Set(ByVal value As Boolean)
            _alternatingRows = value
            Try
                If _alternatingRows Then
                    GridView1.OptionsView.EnableAppearanceEvenRow = True
                    GridView1.OptionsView.EnableAppearanceOddRow = True
                Else
                    GridView1.OptionsView.EnableAppearanceEvenRow = False
                    GridView1.OptionsView.EnableAppearanceOddRow = False
                End If
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_AlternatingRows - Error: " & ex.Message)
            End Try
        End Set
    End Property
    Public Property CaptionHeight As Integer
    Public Property CollapseColor As Color
    Public Property ExpandColor As Color
    Public Property FetchRowStyles As Boolean
    ''' <summary>
    ''' Sets the shared view and binds the grid to it but, unlike DataSource, leaves the grid's
    ''' visibility alone.
    ''' </summary>
    Public Property SourceDataView As DataView
        Get
            Try
                Return DmsDataView
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_SourceDataView - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(value As DataView)
            Try
                DmsDataView = value
                GridControl1.DataSource = value
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_SourceDataView - Error: " & ex.Message)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Assigning a non-null view also makes the grid visible, undoing the hidden start set by the
    ''' constructor; assigning Nothing unbinds the grid without hiding it.
    ''' </summary>
    Public Property DataSource() As DataView
        Get
            Try
                Return DmsDataView
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DataSource - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(ByVal value As DataView)
            Try
                DmsDataView = value
                GridControl1.DataSource = value
                If (Not IsNothing(value)) AndAlso Not GridControl1.Visible Then GridControl1.Visible = True
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DataSource - Error: " & ex.Message)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Member name within the data source; SetupTable clears it to an empty string before
    ''' rebinding.
    ''' </summary>
    Public Property DataMember As Object
        Get
            Try
                Return GridControl1.DataMember
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DataMember - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(ByVal value As Object)
            Try
                GridControl1.DataMember = value
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DataMember - Error: " & ex.Message)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' True turns on pixel scrolling, so the view moves smoothly with the scroll thumb instead of a
    ''' whole row at a time.
    ''' </summary>
    Public Property ScrollTrack() As Boolean
        Get
            Try
                Return _scrollTrack
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_ScrollTrack - Error: " & ex.Message)
                Return False
            End Try

        End Get
        Set(ByVal value As Boolean)
            _scrollTrack = value
            Try
                If _scrollTrack Then
                    GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                Else
                    GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                End If
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_ScrollTrack - Error: " & ex.Message)
            End Try
        End Set
    End Property
    Public Property AllowColumnMove() As Boolean
        Get
            Try
                Return _allowColMove
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_AllowColumnMove - Error: " & ex.Message)
                Return False
            End Try
        End Get
        Set(ByVal value As Boolean)
            _allowColMove = value
            Try
                If _allowColMove Then
                    GridView1.OptionsCustomization.AllowColumnMoving = True
                Else
                    GridView1.OptionsCustomization.AllowColumnMoving = False
                End If
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_AllowColumnMove - Error: " & ex.Message)
            End Try
        End Set
    End Property
    Public Property AllowSort() As Boolean
        Get
            Try
                Return _allowSort
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_AllowSort - Error: " & ex.Message)
                Return False
            End Try
        End Get
        Set(ByVal value As Boolean)
            _allowSort = value
            Try
                If _allowSort Then
                    GridView1.OptionsCustomization.AllowSort = True
                Else
                    GridView1.OptionsCustomization.AllowSort = False
                End If
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_AllowSort - Error: " & ex.Message)
            End Try
        End Set
    End Property
    Public Property MultiSelect() As Boolean
        Get
            Try
                Return _multiSelectRows
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_MultiSelect - Error: " & ex.Message)
                Return False
            End Try
        End Get
        Set(ByVal value As Boolean)
            _multiSelectRows = value
            Try
                If _multiSelectRows Then
                    GridView1.OptionsSelection.MultiSelect = True
                Else
                    GridView1.OptionsSelection.MultiSelect = False
                End If
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_MultiSelect - Error: " & ex.Message)
            End Try
        End Set
    End Property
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
    ''' <summary>
    ''' Casts MainView to a grid view, so after ToggleView has selected the card, layout or explorer
    ''' view the cast fails and the change is only logged.
    ''' </summary>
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
            _showGroup = value
            Try
                If value Then
                    CType(Me.GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowGroupPanel = True
                Else
                    CType(Me.GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowGroupPanel = False
                End If
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_GroupBar - Error: " & ex.Message)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' ShowAlways keeps the filter panel visible even with no filter, and Never hides it;
    ''' SetupTable forces Never on every load whatever this field holds.
    ''' </summary>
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
                    GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
                Else
                    GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
                End If
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_FilterBar - Error: " & ex.Message)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Reads the grid's binding, not DmsDataView; if the bound source is not a DataView the cast
    ''' throws and Nothing is returned. The setter rebinds without updating DmsDataView.
    ''' </summary>
    Public Property DataView As DataView
        Get
            Try
                Return CType(GridControl1.DataSource, System.Data.DataView)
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
    Public ReadOnly Property DataRowCount() As Integer
        Get
            Try
                Return GridView1.DataRowCount
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DataRowCount - Error: " & ex.Message)
                Return 0
            End Try

        End Get
    End Property
    Public ReadOnly Property SelectedRowsCount() As Integer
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
    ''' Data-source index of the focused row, taken from the view directly rather than from
    ''' _rowSelected.
    ''' </summary>
    Public ReadOnly Property SelectedRowIndex() As Integer
        Get
            Try
                Return GridView1.GetFocusedDataSourceRowIndex()
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_SelectedRowIndex - Error: " & ex.Message)
                Return 0
            End Try

        End Get
    End Property
    ''' <summary>
    ''' Assigning Nothing is ignored, so a data object already in use stays attached.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Try
                Return dms
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DmsDataControl - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(ByVal value As clsDmsData)
            Try
                If Not IsNothing(value) Then dms = value
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DmsDataControl - Error: " & ex.Message)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Gives the same result as CurrentVisibleRowIndex: the stored handle mapped to its current
    ''' display position.
    ''' </summary>
    Public ReadOnly Property CurrentRow() As Integer

        Get
            Try
                Return GridView1.GetVisibleIndex(_rowSelected)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_CurrentRow - Error: " & ex.Message)
                Return 0
            End Try

        End Get
    End Property
    ''' <summary>
    ''' Selected rows are returned as display positions, so after a sort the same records report
    ''' different numbers; on failure the result is Nothing rather than an empty list.
    ''' </summary>
    Public ReadOnly Property SelectedRows() As List(Of Integer)
        Get
            Try
                Dim selectedDataRows As New List(Of Integer)
                Dim rhandles() As Integer = GridView1.GetSelectedRows
                selectedDataRows.AddRange(rhandles.Select(Function(hndl As Integer) GridView1.GetVisibleIndex(hndl)))
                Return selectedDataRows
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_SelectedRows - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Reading this also refreshes _rowSelected from the focused row, so later Bookmark and
    ''' CurrentRow calls follow it; the result is -1 when the lookup throws.
    ''' </summary>
    Public ReadOnly Property Row() As Integer
        Get
            Try
                _rowSelected = GridView1.FocusedRowHandle
                Row = GridView1.GetVisibleIndex(_rowSelected)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Row - Error: " & ex.Message)
                Return -1
            End Try
        End Get
    End Property
    ''' <summary>
    ''' RowNo is a data-source index. The getter reads the list row directly, and the setter first
    ''' converts the index to a row handle, so the value lands on the same record whatever the sort
    ''' order.
    ''' </summary>
    Default Public Property Item(ByVal RowNo As Integer, ByVal ColName As String) As String
        Get
            Try
                Dim Col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns(ColName)
                Item = GridView1.GetListSourceRowCellValue(RowNo, Col)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Item - Error: " & ex.Message)
                Return String.Empty
            End Try
        End Get
        Set(ByVal value As String)
            Try
                Dim hndl As Integer = RowNo
                _currRowHandle = GridView1.GetRowHandle(hndl)
                Dim Col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns(ColName)
                GridView1.SetRowCellValue(_currRowHandle, Col, value)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Item - Error: " & ex.Message)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Maps a grid row handle to its data-source index; -1 signals failure.
    ''' </summary>
    Public ReadOnly Property RowBookmark(ByVal RowNo As Integer) As Integer
        Get
            Try
                RowBookmark = GridView1.GetDataSourceRowIndex(RowNo)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_RowBookmark - Error: " & ex.Message)
                Return -1
            End Try

        End Get
    End Property
    ''' <summary>
    ''' Data-source index of the row behind _rowSelected; returns 0 on failure, whereas the overload
    ''' returns -1.
    ''' </summary>
    Public ReadOnly Property Bookmark() As Integer
        Get
            Try
                Bookmark = GridView1.GetDataSourceRowIndex(_rowSelected)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Bookmark - Error: " & ex.Message)
                Return 0
            End Try

        End Get
    End Property
    Public ReadOnly Property Bookmark(ByVal RowNo As Integer) As Integer
        Get
            Try
                Bookmark = GridView1.GetDataSourceRowIndex(RowNo)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Bookmark - Error: " & ex.Message)
                Return -1
            End Try

        End Get
    End Property
    ''' <summary>
    ''' Treats RowNo as a row handle, converts it to a data-source index and back to a handle, then
    ''' returns the bound row object (a DataRowView for a DataView source); on failure it returns an
    ''' empty string rather than Nothing.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal RowNo As Integer) As Object
        Get
            Try
                Dim hndl As Integer = GridView1.GetDataSourceRowIndex(RowNo)
                _currRowHandle = GridView1.GetRowHandle(hndl)
                Return GridView1.GetRow(_currRowHandle)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Item - Error: " & ex.Message)
                Return String.Empty
            End Try

        End Get
    End Property
    ''' <summary>
    ''' RowNo is a data source index, as in Item by column name. The setter maps it to a row handle
    ''' first.
    ''' </summary>
    Default Public Property Item(ByVal RowNo As Integer, ByVal ColNo As Integer) As String
        Get
            ' On failure this getter returns Nothing, whereas the by-name overload returns an
            ' empty string.
            Try
                Dim Col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns(ColNo)
                Item = GridView1.GetListSourceRowCellValue(RowNo, Col)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Item - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(ByVal value As String)
            Try
                Dim Col As DevExpress.XtraGrid.Columns.GridColumn = GridView1.Columns(ColNo)
                GridView1.SetRowCellValue(GridView1.GetRowHandle(RowNo), Col, value)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_Item - Error: " & ex.Message)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The index is not used; each read wraps GridView1 in a new Split holding a snapshot of its
    ''' columns, so columns added later need a fresh read.
    ''' </summary>
    Public Property Splits(ByVal Index As Integer) As Split
        Get
            Return New Split(GridView1)
        End Get
        Set(ByVal value As Split)
        End Set
    End Property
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
    Public Sub SetRowColour(ByVal Colour As Color)


    End Sub

    Public Sub SetRowBackColour(ByVal RowIndex As Integer, ByVal Colour As Color)
        Dim rowObject As Object
        rowObject = GridView1.GetRow(RowIndex)
    End Sub

    ''' <summary>
    ''' Clearing all sorting first leaves this column as the only sort key, and TopRowIndex 0
    ''' scrolls back to the first row of the new order.
    ''' </summary>
    Public Sub SortAscending(ByVal ColNo As Integer)
        Try
            GridView1.ClearSorting()
            GridView1.Columns.Item(ColNo).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            GridView1.TopRowIndex = 0
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_SortAscending - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as SortAscending, with a descending order.
    ''' </summary>
    Public Sub SortDescending(ByVal ColNo As Integer)
        Try
            GridView1.ClearSorting()
            GridView1.Columns.Item(ColNo).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            GridView1.TopRowIndex = 0
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_SortDescending - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The three arrays must have the same length and AmcList must not be empty, because
    ''' Refreshdata indexes all three by column and reads AmcList(0) for the row count.
    ''' </summary>
    Public Sub PopulateToDynArray(ByVal RecordName As String,
                                  ByVal AmcList() As Integer,
                                  ByVal HeadingList() As String,
                                  ByVal DataTypes() As String)
        Try
            _RecordName = RecordName
            _AmcList = AmcList
            _HeadingList = HeadingList
            _DataTypes = DataTypes
            GridControl1.Visible = True
            Refreshdata()
            If Not IsNothing(dms) Then
                dms.RefreshControls()
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_PopulateToDynArray - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clearing the snapshot makes the comparison in Refreshdata fail, so the table is rebuilt even
    ''' when the source record has not changed.
    ''' </summary>
    Public Sub ForceRefresh()
        Try
            _BoundArray = Nothing
            Refreshdata()
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_ForceRefresh - Error: " & ex.Message)
        End Try
    End Sub
    Public Sub Refreshdata() Handles dms.RefreshData
        Try

            ' There is nothing to copy until PopulateToDynArray has named a record and a data
            ' object is attached.
            If _RecordName = "" Or IsNothing(dms) Then Exit Sub
            dms.NoEvents = True

            ' Skipping the build when the record's string image is unchanged avoids rebuilding the
            ' DataSet and columns on every RefreshData.
            If Not _BoundArray = dms.record(_RecordName).StringVal Then
                _BoundArray = dms.record(_RecordName).StringVal
                Dim colCount As Integer = _AmcList.Length
                dms.CreateRecordOnly("Temp_" & Name)
                ' The row count comes from the number of values in the first listed field; values
                ' beyond that count in other fields are not copied.
                Dim rowcount As Integer = dms.Dcount(_RecordName, _AmcList(0))
                ' Column 1 is a row-number column, with heading # (renamed No. by PopulateDataSet)
                ' and type H0, whose H makes PopulateDataSet hide it.
                dms.data("Temp_" & Name, 1, 1) = "#"
                dms.data("Temp_" & Name, 2, 1) = "H0"
                Dim i As Integer
                Dim j As Integer
                For i = 1 To colCount
                    dms.data("Temp_" & Name, 1, i + 1) = _HeadingList(i - 1)
                    dms.data("Temp_" & Name, 2, i + 1) = _DataTypes(i - 1)
                    For j = 1 To rowcount
                        dms.data("Temp_" & Name, j + 2, i + 1) = dms.data(_RecordName, _AmcList(i - 1), j)
                        If i = 1 Then
                            dms.data("Temp_" & Name, j + 2, 1) = j
                        End If
                    Next

                Next
                ' NoEvents is dropped before the grid is rebuilt from the temporary record.
                dms.NoEvents = False
                DataSource = Nothing
                PopulateDataSet()
                SetupTable(False)
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_Refreshdata - Error: " & ex.Message)
            Exit Sub
        Finally
            ' The reset is repeated on every exit and guarded by the same test as the early exit,
            ' because that exit never set NoEvents and dms may be Nothing there.
            If Not (_RecordName = "" Or IsNothing(dms)) Then dms.NoEvents = False
        End Try

    End Sub
    ''' <summary>
    ''' RemoteCall fetches page one and the page count, SetupTable formats the grid, and any further
    ''' pages load on a background thread. Parameters must not be Nothing, because RemoteCall reads
    ''' its StringVal.
    ''' </summary>
    Public Sub PopulateCall(ByVal ProgName As String, ByVal Parameters As DynamicArray, Optional ByVal RefreshOnly As Boolean = False)
        Try
            ' A page load still running from an earlier call is aborted first so that its pages
            ' are not merged into the new DataSet.
            If Not IsNothing(ThreadPopulate) Then ThreadPopulate.Abort()
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_PopulateCall - Error: " & ex.Message)
        End Try
        Try


            PopulateParams = Parameters
            PopulateProgName = ProgName
            _BuildingTable = True
            RemoteCall()
            SetupTable(RefreshOnly)
            ' With more than one page, page one is shown now and PopulatePages appends the rest;
            ' the thread is marked as background so it cannot keep the process alive on exit.
            If _PageCount > 1 Then
                If Not IsNothing(ThreadPopulate) Then
                    Try
                        ThreadPopulate.Abort()
                    Catch ex As Exception

                    End Try
                End If
                ThreadPopulate = New Threading.Thread(AddressOf PopulatePages)
                _threadsLaunched.Add(ThreadPopulate)
                ThreadPopulate.IsBackground = True
                ThreadPopulate.Start()
            Else
                _BuildingTable = False
                RaiseEvent PopulateComplete(Me)
            End If
            If _sortedRowZero >= 0 Then
                GridView1.SelectRow(_sortedRowZero)
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_PopulateCall - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the background thread for pages 2 to _PageCount in order, merging each page into
    ''' DmsDataSet so the bound view shows the rows as they arrive; PopulateComplete is raised only
    ''' after the last page. If any page throws, the error is logged and the remaining pages are
    ''' skipped.
    ''' </summary>
    Private Sub PopulatePages()
        Try
            Dim dataset As DataSet
            For i As Integer = 2 To _PageCount
                Dim page As Integer = i
                ' Each request puts the report name in field 1 and the page number in field 2 of
                ' temp3; the reply in temp2 is built into a DataSet, and Merge adds its first
                ' table's rows to DmsDataSet's table of the same name.
                Dim getPage As New MethodInvoker(Sub()
                                                     dms.CreateRecordOnly("temp2")
                                                     dms.CreateRecordOnly("temp3")
                                                     dms.data("temp3", 1) = _ReportName
                                                     dms.data("temp3", 2) = page
                                                     dms.record("temp2") = dms.CallProg("WIN.REPORT.GETPAGE", dms.record("temp3"))
                                                     dataset = dms.BuildDataSet("temp2")
                                                     DmsDataSet.Merge(dataset.Tables(0))
                                                 End Sub)
                ' The shared data object and the bound DataSet are touched on the UI thread once the
                ' control has one; a report filled before its form has a window runs it here.
                If Me.InvokeRequired Then Me.Invoke(getPage) Else getPage()
            Next
            _BuildingTable = False
            RaiseEvent PopulateComplete(Me)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_PopulatePages - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a footer summary and a group summary for each index in m_TotalCols, choosing the
    ''' summary from _DisplayDataType. Decimal and Bool sum; AverageNumber, MaxNumber and MinNumber
    ''' give the average, maximum and minimum; an empty or Nothing entry counts rows. A column typed
    ''' just T therefore shows Count of: n, while TR shows its sum.
    ''' </summary>
    Public Sub CalcTots()
        Try

            Dim datatype As String
            Dim i As Integer
            Dim gCol As GridColumnSummaryItem
            Dim gCol2 As GridGroupSummaryItem
            ' Group summaries are cleared first so repeated calls after each load do not stack
            ' duplicates; column footers need no clearing because Assign overwrites each one.
            GridView1.GroupSummary.Clear()
            For Each col As String In m_TotalCols
                Try
                    i = Integer.Parse(col)
                    gCol = New GridColumnSummaryItem()
                    gCol2 = New GridGroupSummaryItem()

                    ' A lookup that throws, for example on an index past the end of
                    ' _DisplayDataType or when the array is Nothing, falls back to a plain sum.
                    Try
                        If _DisplayDataType(col) = "" Then
                            gCol.DisplayFormat = "Count of: {0}"
                            gCol.SummaryType = DevExpress.Data.SummaryItemType.Count
                            gCol2.SummaryType = DevExpress.Data.SummaryItemType.Count
                        Else
                            datatype = _DisplayDataType(col).ToUpper
                            Select Case datatype
                                Case "DECIMAL"
                                    gCol.DisplayFormat = "{0}"
                                    gCol.SummaryType = DevExpress.Data.SummaryItemType.Sum
                                Case "BOOL"
                                    gCol.DisplayFormat = "{0}"
                                    gCol.SummaryType = DevExpress.Data.SummaryItemType.Sum
                                Case "AVERAGENUMBER"
                                    gCol.DisplayFormat = "Average: {0}"
                                    gCol.SummaryType = DevExpress.Data.SummaryItemType.Average
                                Case "MAXNUMBER"
                                    gCol.DisplayFormat = "Maximum: {0}"
                                    gCol.SummaryType = DevExpress.Data.SummaryItemType.Max
                                Case "MINNUMBER"
                                    gCol.DisplayFormat = "Minimum: {0}"
                                    gCol.SummaryType = DevExpress.Data.SummaryItemType.Min
                            End Select
                        End If
                    Catch
                        gCol.DisplayFormat = "{0}"
                        gCol.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    End Try

                    ' The group summary copies the footer's field, type and format, so each group
                    ' footer shows the same figure computed for that group.
                    gCol.FieldName = GridView1.Columns(i).FieldName
                    gCol2.DisplayFormat = gCol.DisplayFormat
                    gCol2.SummaryType = gCol.SummaryType
                    gCol2.FieldName = gCol.FieldName
                    gCol2.ShowInGroupColumnFooter = GridView1.Columns(i)
                    GridView1.Columns(i).SummaryItem.Assign(gCol)
                    Try
                        GridView1.GroupSummary.Add(gCol2)
                        GridControl1.RefreshDataSource()
                    Catch

                    End Try
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_CalcTots - Error: " & ex.Message)
                End Try
            Next
            ' The footer is shown only after the loop ends; if m_TotalCols is Nothing, the For
            ' Each throws first, the outer Catch logs it, and the footer stays hidden as
            ' SetupTable left it.
            GridView1.OptionsView.ShowFooter = True
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_CalcTots - Error: " & ex.Message)
        End Try
    End Sub
    Public Enum GroupFooterMode
        Hidden
        Always
        IfExpanded
        ' Other names the designer files use for these values (aliases).
        Blank = Hidden
        GroupSummaryOn = Always
        Never = Hidden
        None = Hidden
        ShowFooterWithGroupFooterRow = Always
    End Enum
    ''' <summary>
    ''' Reading reports Hidden only for the hidden mode and Always for every other mode; writing
    ''' maps both Always and IfExpanded to VisibleAlways.
    ''' </summary>
    Public Property GroupSummary As GroupFooterMode
        Get
            Select Case GridView1.OptionsView.GroupFooterShowMode
                Case DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
                    Return GroupFooterMode.Hidden
                Case DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
                    Return GroupFooterMode.Always
                Case DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleIfExpanded
                    Return GroupFooterMode.Always
                Case Else
                    Return GroupFooterMode.Always
            End Select
        End Get
        Set(ByVal value As GroupFooterMode)
            Select Case value
                Case GroupFooterMode.Hidden
                    GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
                Case Global.DorleVo.DmsReportTablet.GroupFooterMode.Always
                    GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
                Case Global.DorleVo.DmsReportTablet.GroupFooterMode.IfExpanded
                    GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
            End Select
        End Set
    End Property
    ''' <summary>
    ''' Checks the user's staff record, asks for a file and creates it through the dialog, then
    ''' hands the path to the overload, which repeats the access check and writes the grid.
    ''' Cancelling leaves FileName empty, so nothing is written.
    ''' </summary>
    Public Sub ExportCsv()
        Try
            ' Reads the current user's STAFF record into Staff; a positive position from locate
            ' for the fixed code means the export is refused with a message.
            dms.createrecord("Staff", "STAFF", Global.Extensions.[Global].DmsUser.StaffNo, clsDmsData.ReadAction.ReadRecord)
            If dms.locate("Staff", "3535", 54, 0) > 0 Then
                clsDmsData.DmsMsgbox("You currently do not have sufficient access rights or privileges to export this report, please consult your systems administrator for further assistance.", vbExclamation, "Login")
                Exit Sub
            End If

            Dim fs As New MemoryStream()
            With SaveFileDialog1
                .Reset()
                .Filter = "CSV File (*.csv)|*.csv"
                .Title = "Save CSV File"
                .ShowHelp = True
                .CreatePrompt = False
                .OverwritePrompt = False
                .ShowDialog()
            End With


            ' Opening the chosen file through the dialog creates or truncates it; the MemoryStream
            ' written here is empty, so the contents come from File.CreateText in the overload.
            If Not SaveFileDialog1.FileName = "" Then
                Dim strm As Stream = SaveFileDialog1.OpenFile
                fs.Position = 0
                fs.WriteTo(strm)
                strm.Close()
                ExportCsv(SaveFileDialog1.FileName)
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_ExportCsv - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Writes the XML to a fresh name in the temp documents folder; GetTempFileName returns a path
    ''' such as tmpA1B2.tmp, and the name before the first dot gives tmpA1B2.xml.
    ''' </summary>
    Public Sub ExportXml()

        Try
            Dim FileName As String = Path.GetFileName(Path.GetTempFileName).Split(".")(0) & ".xml"
            ExportXml(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, FileName))
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_ExportXml - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the whole DataSet as XML, including every merged page, regardless of the grid's
    ''' filter, sort or hidden columns.
    ''' </summary>
    Public Sub ExportXml(ByVal FileName As String)
        Try
            Dim oFile As StreamWriter
            oFile = File.CreateText(FileName)
            oFile.Write(DmsDataSet.GetXml)
            oFile.Close()
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_ExportXml - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes one header line of column captions, then one line per row in display order, as quoted
    ''' CSV; NoView set to True skips opening the file in its associated program afterwards.
    ''' </summary>
    Public Sub ExportCsv(ByVal FileName As String, Optional ByVal NoView As Boolean = False)
        Try
            dms.createrecord("Staff", "STAFF", Global.Extensions.[Global].DmsUser.StaffNo, clsDmsData.ReadAction.ReadRecord)
            If dms.locate("Staff", "3535", 54, 0) > 0 Then
                clsDmsData.DmsMsgbox("You currently do not have sufficient access rights or privileges to export this report, please consult your systems administrator for further assistance.", vbExclamation, "Login")
                Exit Sub
            End If

            Dim colCount As Integer
            Dim rowcount As Integer

            ' Every grid column is written, hidden ones included, with captions for the header.
            colCount = GridView1.Columns.Count
            rowcount = GridView1.RowCount

            Dim stringBuilder As New System.Text.StringBuilder
            ' First, export the column header text.

            For i As Integer = 0 To colCount - 1

                ' Each field is wrapped in double quotes and embedded quotes are doubled, so a
                ' caption Size "L" becomes "Size ""L""", and commas inside values stay within one
                ' field.
                stringBuilder.Append("""")
                stringBuilder.Append(GridView1.Columns(i).GetCaption.Replace("""", """"""))
                stringBuilder.Append("""")

                If (i <> colCount - 1) Then stringBuilder.Append(",")
            Next

            stringBuilder.Append(Environment.NewLine)

            ' Next, export the grid data row by row.
            For iRow As Integer = 0 To rowcount - 1

                For iColumn As Integer = 0 To colCount - 1
                    stringBuilder.Append("""")
                    ' iRow runs over row handles 0 to RowCount-1, and GetDataRow fetches the
                    ' DataRow behind each one, whose values are read by column position in the
                    ' DataTable.
                    stringBuilder.Append(GridView1.GetDataRow(iRow).Item(iColumn).ToString.Replace("""", """"""))
                    stringBuilder.Append("""")

                    If (iColumn <> colCount - 1) Then stringBuilder.Append(",")
                Next

                stringBuilder.Append(Environment.NewLine)

            Next

            ' Create the CSV file to which grid data will be exported.
            Dim csvFile As TextWriter = File.CreateText(FileName)
            ' Write the resulting string to a file using the StreamWriter object.
            csvFile.WriteLine(stringBuilder.ToString)
            stringBuilder = Nothing
            csvFile.Close()
            ' Process.Start opens the file in the program registered for .csv; a failure here is
            ' shown to the user rather than logged.
            If Not NoView Then
                Try
                    System.Diagnostics.Process.Start(FileName)
                Catch
                    clsDmsData.DmsMsgbox("Error: " & Err.Description)
                End Try
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_ExportCsv - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prints through a preview dialog on A4 landscape with narrow margins; AutoWidth False keeps
    ''' column widths, so a wide grid spills onto extra pages, and Smart splitting avoids cutting
    ''' content at page edges.
    ''' </summary>
    Public Sub Print()
        Try
            GridView1.OptionsPrint.AutoWidth = False
            Dim link As DevExpress.XtraPrinting.PrintableComponentLink = New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
            link.Component = GridControl1
            link.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
            link.Margins = New System.Drawing.Printing.Margins(5, 5, 10, 10)
            link.Landscape = True
            link.VerticalContentSplitting = VerticalContentSplitting.Smart
            link.ShowPreviewDialog()
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_Print - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' fileName is a name within the temp documents folder, and the grid is rendered into it as a
    ''' JPEG at 600 dpi.
    ''' </summary>
    Public Sub SaveAsImage(ByVal fileName As String)
        Try
            Dim options As ImageExportOptions = New ImageExportOptions
            options.Format = System.Drawing.Imaging.ImageFormat.Jpeg
            options.Resolution = 600 '600dpi
            Dim link As DevExpress.XtraPrinting.PrintableComponentLink = New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
            link.Component = GridControl1
            link.ExportToImage(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, fileName), options)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_SaveAsImage - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' rowNo becomes the row used by the returned Column's Text, Value and CellText; the by-name
    ''' overload defaults it to -1, for which those getters return an empty string and the setters
    ''' do nothing.
    ''' </summary>
    Public Function Columns(ByVal ColumnNo As Integer, ByVal rowNo As Integer) As Column
        Try
            Dim col As GridColumn = GridView1.Columns(ColumnNo)
            Return New Column(col, GridView1, rowNo)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_Columns - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
    Public Function Columns(ByVal ColumnName As String, Optional ByVal rowNo As Integer = -1) As Column
        Try
            Dim col As GridColumn = GridView1.Columns(ColumnName)
            Return New Column(col, GridView1, rowNo)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_Columns - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' RowNo is a data-source index; unlike most members here, this function does not catch errors,
    ''' so they reach the caller.
    ''' </summary>
    Public Function GetRowCellValue(ByVal RowNo As Integer, ByVal ColNo As Integer) As Object
        Dim col As GridColumn = GridView1.Columns(ColNo)
        Return GridView1.GetListSourceRowCellValue(RowNo, col)
    End Function
    ''' <summary>
    ''' Snapshot of the view's columns taken at construction, giving positional column access and
    ''' the visible rows in display order.
    ''' </summary>
    Public Class Split
        Private _view As Grid.GridView
        Private _cols As List(Of GridColumn)
        Sub New(ByRef GridView As Grid.GridView)
            Try
                _view = GridView
                _cols = New List(Of GridColumn)
                For Each col As GridColumn In _view.Columns
                    _cols.Add(col)
                Next

            Catch ex As Exception
                clsDmsData.LogError("DmsReport_New - Error: " & ex.Message)
            End Try
        End Sub
        ''' <summary>
        ''' An index at or past the column count returns Nothing; a negative index throws inside the
        ''' Try and, after logging, also yields Nothing.
        ''' </summary>
        Default ReadOnly Property DisplayColumns(ByVal Index As Integer) As Column
            Get
                Try
                    If Index < _cols.Count Then
                        Return New Column(_cols(Index), _view)
                    Else
                        Return Nothing
                    End If
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_DisplayColumns - Error: " & ex.Message)
                    Return Nothing
                End Try
            End Get
        End Property
        ''' <summary>
        ''' Walks visible positions 0 to RowCount-1 and converts each to a row handle, so rows come
        ''' in the current sort and filter order, one entry per visible row.
        ''' </summary>
        Public ReadOnly Property Rows() As List(Of Object)
            Get
                Try
                    Dim _rows As New List(Of Object)
                    For i As Integer = 0 To _view.RowCount - 1
                        Dim Hndll As Integer = _view.GetVisibleRowHandle(i)
                        _rows.Add(_view.GetRow(Hndll))
                    Next

                    Return _rows
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Rows - Error: " & ex.Message)
                    Return Nothing
                End Try
            End Get
        End Property
    End Class
    Public Enum AggregateEnum
        Count
        Sum
        Min
        Max
        Ave
    End Enum
    ''' <summary>
    ''' Wraps one grid column, plus an optional row number, for per-cell access and for setting the
    ''' column's summary, width, visibility and merging.
    ''' </summary>
    Public Class Column
        Private _aggregate As AggregateEnum
        Private _col As GridColumn
        Private _gridView As GridView
        Private _currRowHandle As Integer = -1
        ''' <summary>
        ''' A negative CurrentRowHandle leaves the stored row at -1, which makes the cell accessors
        ''' return empty values and ignore writes.
        ''' </summary>
        Sub New(ByVal Col As GridColumn, ByRef Grid As GridView, Optional ByVal CurrentRowHandle As Integer = -1)
            Try
                _col = Col
                _gridView = Grid
                If CurrentRowHandle >= 0 Then _currRowHandle = CurrentRowHandle
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_New - Error: " & ex.Message)
            End Try
        End Sub
        ''' <summary>
        ''' DisplayFormat only matters when setting, where it becomes the footer format; setting
        ''' Aggregate("Total: {0}") to AggregateEnum.Sum shows Total: followed by the column sum.
        ''' </summary>
        Public Property Aggregate(Optional ByVal DisplayFormat As String = "") As AggregateEnum
            Get
                Try
                    Return _aggregate
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Aggregate - Error: " & ex.Message)
                    Return AggregateEnum.Count
                End Try
            End Get
            Set(ByVal value As AggregateEnum)
                Try
                    _aggregate = value
                    AssignSummary(value, DisplayFormat)
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Aggregate - Error: " & ex.Message)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Replaces the column's footer summary and passes an empty DisplayFormat through
        ''' unchanged; footers appear only once ShowFooter is on, which CalcTots sets.
        ''' </summary>
        Private Sub AssignSummary(ByVal SummaryType As AggregateEnum, Optional ByVal DisplayFormat As String = "")
            Try
                Dim gridColumnSummaryItem As GridColumnSummaryItem = New GridColumnSummaryItem
                gridColumnSummaryItem.DisplayFormat = DisplayFormat
                gridColumnSummaryItem.FieldName = _col.FieldName

                Select Case SummaryType
                    Case AggregateEnum.Sum
                        gridColumnSummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    Case AggregateEnum.Ave
                        gridColumnSummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Average
                    Case AggregateEnum.Count
                        gridColumnSummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
                    Case AggregateEnum.Min
                        gridColumnSummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Min
                    Case AggregateEnum.Max
                        gridColumnSummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Max
                End Select

                ' Looks the column up again by field name on the wrapped view, so this fails if
                ' that view no longer holds the column.
                _gridView.Columns.Item(_col.FieldName).SummaryItem.Assign(gridColumnSummaryItem)

            Catch ex As Exception
                clsDmsData.LogError("DmsReport_AssignSummary - Error: " & ex.Message)
            End Try
        End Sub
        ''' <summary>
        ''' The stored row is read as a list-source index and converted with GetRowHandle for
        ''' writes, the same pairing the Item properties use; Text, Value and CellText behave
        ''' identically.
        ''' </summary>
        Public Property Text() As String
            Get
                Try
                    Dim Txt As String = String.Empty
                    If _currRowHandle >= 0 Then
                        Txt = _gridView.GetListSourceRowCellValue(_currRowHandle, _col)
                    End If
                    Return Txt
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Text - Error: " & ex.Message)
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    If _currRowHandle >= 0 Then
                        _gridView.SetRowCellValue(_gridView.GetRowHandle(_currRowHandle), _col, value)
                    End If
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Text - Error: " & ex.Message)
                End Try
            End Set

        End Property
        Public Property Value() As String
            Get
                Dim Txt As String = String.Empty
                Try
                    If _currRowHandle >= 0 Then
                        Txt = _gridView.GetListSourceRowCellValue(_currRowHandle, _col)
                    End If

                    Return Txt
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Value - Error: " & ex.Message)
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As String)

                Try
                    If _currRowHandle >= 0 Then
                        _gridView.SetRowCellValue(_gridView.GetRowHandle(_currRowHandle), _col, value)
                    End If
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Value - Error: " & ex.Message)
                End Try
            End Set
        End Property
        Public Property CellText() As String
            Get
                Try
                    Dim Txt As String = String.Empty
                    If _currRowHandle >= 0 Then
                        Txt = _gridView.GetListSourceRowCellValue(_currRowHandle, _col)
                    End If
                    Return Txt
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_CellText - Error: " & ex.Message)
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    If _currRowHandle >= 0 Then
                        _gridView.SetRowCellValue(_gridView.GetRowHandle(_currRowHandle), _col, value)
                    End If
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_CellText - Error: " & ex.Message)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Turning Merge on enables cell merging for the view and every column except this one, and
        ''' turning it off disables merging for the view; reading returns True exactly when this
        ''' column has merging switched off.
        ''' </summary>
        Public Property Merge() As Boolean
            Get
                Try
                    If _gridView.Columns(_col.FieldName).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False Then
                        Return True
                    Else
                        Return False
                    End If
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Merge - Error: " & ex.Message)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    If value Then
                        Try
                            _gridView.OptionsView.AllowCellMerge = True
                            For Each cols As GridColumn In _gridView.Columns
                                cols.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
                            Next
                            _gridView.Columns(_col.FieldName).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
                        Catch
                        End Try
                    Else
                        _gridView.OptionsView.AllowCellMerge = False
                        _gridView.Columns(_col.FieldName).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
                    End If
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Merge - Error: " & ex.Message)
                End Try
            End Set
        End Property
        Public Property Width As Integer
            Get
                Try
                    Return _gridView.Columns.Item(_col.FieldName).Width
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Width - Error: " & ex.Message)
                    Return 0
                End Try
            End Get
            Set(ByVal s As Integer)
                Try
                    _gridView.Columns(_col.FieldName).Width = s
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Width - Error: " & ex.Message)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Sets the width of any column, found by field name on this wrapper's view; the value must
        ''' convert to Integer.
        ''' </summary>
        WriteOnly Property setColumnWidth(ByVal col As GridColumn) As Object
            Set(ByVal value As Object)
                Try
                    _gridView.Columns.Item(col.FieldName).Width = CType(value, Integer)
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Width - Error: " & ex.Message)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' On failure the getter returns Nothing, which converts to False for a Boolean.
        ''' </summary>
        Public Property Visible As Boolean
            Get
                Try
                    Return _gridView.Columns.Item(_col.FieldName).Visible
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Visible - Error: " & ex.Message)
                    Return Nothing
                End Try
            End Get
            Set(ByVal s As Boolean)
                Try
                    _gridView.Columns.Item(_col.FieldName).Visible = s
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_Visible - Error: " & ex.Message)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' RowNo goes through GetRowHandle before the list-source read.
        ''' </summary>
        ReadOnly Property CellText(ByVal RowNo As Integer) As String
            Get
                Try
                    Dim hndll As Integer = _gridView.GetRowHandle(RowNo)
                    Return _gridView.GetListSourceRowCellValue(hndll, _col)
                Catch ex As Exception
                    clsDmsData.LogError("DmsReport_CellText - Error: " & ex.Message)
                    Return Nothing
                End Try
            End Get

        End Property
    End Class
    ''' <summary>
    ''' Carries the previous column and row to RowColChange handlers.
    ''' </summary>
    Public Class RowColChangeEventArgs
        Public LastCol As Integer
        Public LastRow As Integer
        Sub New(ByVal LastCol As Integer, ByVal LastRow As Integer)
            Try
                Me.LastCol = LastCol
                Me.LastRow = LastRow
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_New - Error: " & ex.Message)
            End Try
        End Sub
    End Class
    Public Enum PaintStyle
        [Default]
        Flat
        Office2003
        Style3D
        UltraFlat
    End Enum
    Public Enum MainViewStyle
        Grid
        Card
        Layout
        Explorer
    End Enum
    ''' <summary>
    ''' Removes the columns but keeps the data binding; the next load rebuilds them through
    ''' PopulateColumns.
    ''' </summary>
    Public Sub ClearReport()
        Try
            GridView1.Columns.Clear()
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_clearReport - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' DataIndex is passed to the view as a row handle; the result is -1 if the lookup throws.
    ''' </summary>
    Public Function GetVisibleRowIndex(ByVal DataIndex As Integer) As Integer
        GetVisibleRowIndex = -1
        Try
            Return GridView1.GetVisibleIndex(DataIndex)
        Catch ex As Exception

        End Try

    End Function
    ''' <summary>
    ''' Switches which of the four views the grid shows; most members here work on GridView1
    ''' directly, so they keep changing the grid view even while another view is on screen.
    ''' </summary>
    Public Sub ToggleView(ByVal [View] As MainViewStyle)
        Try
            Select Case [View]
                Case MainViewStyle.Grid
                    GridControl1.MainView = GridView1
                Case MainViewStyle.Card
                    GridControl1.MainView = CardView1
                Case MainViewStyle.Layout
                    GridControl1.MainView = LayoutView1
                Case MainViewStyle.Explorer
                    GridControl1.MainView = WinExplorerView1
            End Select
        Catch

        End Try


    End Sub

    ''' <summary>
    ''' The copy runs on a new STA thread because the clipboard needs a single-threaded apartment,
    ''' and the grid is read through Invoke back on the UI thread.
    ''' </summary>
    Private Sub CopyCellToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyCellToolStripMenuItem.Click
        Try
            Dim t = New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf CopyCellToClipboard))
            t.IsBackground = True
            t.SetApartmentState(Threading.ApartmentState.STA)
            t.Start()
        Catch ex As Exception

        End Try
    End Sub
    <System.STAThread()>
    Private Sub CopyCellToClipboard()
        Try
            Dim val As String = String.Empty
            ' Takes the display text of the focused cell and, when that is empty, tries the
            ' focused view's focused display text instead.
            Me.Invoke(New MethodInvoker(Sub()
                                            val = GridView1.GetRowCellDisplayText(GridView1.FocusedRowHandle, GridView1.FocusedColumn)
                                            If val = "" Then val = CType(GridControl1.FocusedView, Grid.GridView).GetFocusedDisplayText
                                        End Sub))
            If Not val = "" Then Clipboard.SetText(val)
        Catch ex As Exception
            Dim msg As String = ex.Message
            clsDmsData.LogError("DorleVo.DmsReport.CopyCellToClipboard() - Error: " & msg)
        End Try
    End Sub

    Private Sub CopyRowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyRowToolStripMenuItem.Click
        Try
            Dim t = New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf CopyRowToClipboard))
            t.IsBackground = True
            t.SetApartmentState(Threading.ApartmentState.STA)
            t.Start()
        Catch ex As Exception

        End Try
    End Sub
    <System.STAThread()>
    Private Sub CopyRowToClipboard()
        Try
            Dim rowText As String = String.Empty
            ' Joins the non-empty display texts of the focused row with ], so cells A, empty and C
            ' give A]C; empty cells are dropped rather than kept as blanks.
            Me.Invoke(New MethodInvoker(Sub()
                                            Dim ColCnt As Integer
                                            Dim view As Grid.GridView = CType(GridControl1.FocusedView, Grid.GridView)
                                            For ColCnt = 0 To view.Columns.Count - 1
                                                Dim val = GridView1.GetRowCellDisplayText(GridView1.FocusedRowHandle, view.Columns(ColCnt))
                                                If Not val = "" Then
                                                    If Not rowText = "" Then rowText &= "]"
                                                    rowText &= val
                                                End If
                                            Next
                                        End Sub))
            If Not rowText = "" Then Clipboard.SetText(rowText)
        Catch ex As Exception
            Dim msg As String = ex.Message
            clsDmsData.LogError("DorleVo.DmsReport.CopyRowToClipboard() - Error: " & msg)
        End Try
    End Sub

    Private Sub CopyGridToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyGridToolStripMenuItem.Click
        Try
            Dim t = New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf CopyGridToClipboard))
            t.IsBackground = True
            t.SetApartmentState(Threading.ApartmentState.STA)
            t.Start()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CopyGridToClipboard()
        Try
            Dim bmp As Bitmap = Nothing
            ' The bitmap is drawn on the UI thread and then put on the clipboard from this STA
            ' thread; it covers the control's visible area only, so rows scrolled out of view are
            ' not included.
            Me.Invoke(New MethodInvoker(Sub()
                                            bmp = New Bitmap(GridControl1.Width, GridControl1.Height)
                                            GridControl1.DrawToBitmap(bmp, New Rectangle(0, 0, GridControl1.Width, GridControl1.Height))
                                        End Sub))
            Clipboard.SetImage(bmp)
        Catch ex As Exception
            Dim msg As String = ex.Message
            clsDmsData.LogError("DorleVo.DmsReport.CopyGridToClipboard - Error: " & msg)
        End Try
    End Sub
    ''' <summary>
    ''' Properties are set through their setters so the backing fields and the view agree from the
    ''' start, and the grid stays hidden until DataSource or a load shows it.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' FilterBar still holds its default of False at this point, so the filter panel is set
            ' to never show.
            If Not Me.FilterBar Then CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            Me.AllowColumnMove = True
            Me.AllowSort = True
            Me.AllowUpdate = False
            Me.AlternatingRows = False
            Me.MultiSelect = False
            With Me.GridView1
                .OptionsView.ColumnAutoWidth = False
                .HorzScrollVisibility = Global.DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
                .OptionsView.ShowFooter = False
                .OptionsView.ShowGroupPanel = False
                .OptionsView.ShowAutoFilterRow = False
            End With
            Try
                GridControl1.MainView = GridView1
                CType(Me.GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).OptionsView.ShowGroupPanel = False
                GridControl1.Visible = False
            Catch ex As Exception

            End Try

        Catch ex As Exception
            clsDmsData.LogError("DmsReport_New - Error: " & ex.Message)
        End Try
    End Sub
    Public Class ConditionalFormatting
        Private _applyToRow As Boolean
        Private _fColour As System.Drawing.Color
        Private _bColour As System.Drawing.Color
        Private _expression As String
        Private _colName As String
        Public Property colName As String
            Get
                Return _colName
            End Get
            Set(ByVal value As String)
                _colName = value
            End Set
        End Property
        Public Property Expression As String
            Get
                Return _expression
            End Get
            Set(ByVal value As String)
                _expression = value
            End Set
        End Property
        Public Property BColour As System.Drawing.Color
            Get
                Return _bColour
            End Get
            Set(ByVal value As System.Drawing.Color)
                _bColour = value
            End Set
        End Property
        Public Property FColour As System.Drawing.Color
            Get
                Return _fColour
            End Get
            Set(ByVal value As System.Drawing.Color)
                _fColour = value
            End Set
        End Property
        Public Property ApplyToRow As Boolean
            Get
                Return _applyToRow
            End Get
            Set(ByVal value As Boolean)
                _applyToRow = value
            End Set
        End Property

    End Class
    ''' <summary>
    ''' Turns a ConditionalFormatting description into an expression rule; if building the rule
    ''' throws, the partly filled rule is still returned.
    ''' </summary>
    Public Function GridFormatRule(ByVal gfRule As ConditionalFormatting) As DevExpress.XtraGrid.GridFormatRule
        Dim gridFormatRule1 As New DevExpress.XtraGrid.GridFormatRule()
        Try


            Dim formatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
            gridFormatRule1.Column = GridView1.Columns(gfRule.colName)
            gridFormatRule1.ApplyToRow = gfRule.ApplyToRow
            formatConditionRuleExpression.Appearance.BackColor = gfRule.BColour
            formatConditionRuleExpression.Appearance.ForeColor = gfRule.FColour
            formatConditionRuleExpression.Expression = gfRule.Expression
            gridFormatRule1.Rule = formatConditionRuleExpression
        Catch ex As Exception

        End Try
        Return gridFormatRule1
    End Function
    ''' <summary>
    ''' Adds a rule to the view; colname Amount with expression [Amount] &gt; 100 colours the whole
    ''' row when applyToRow is True, or only the Amount cell when it is False.
    ''' </summary>
    Public Sub SetConditionalFormatting(ByVal colname As String, ByVal expression As String, ByVal fColour As Color, ByVal bColour As Color, Optional ByVal applyToRow As Boolean = True)
        Dim cf As New ConditionalFormatting
        cf.colName = colname
        cf.Expression = expression
        cf.BColour = bColour
        cf.FColour = fColour
        cf.ApplyToRow = applyToRow
        GridView1.FormatRules.Add(GridFormatRule(cf))
    End Sub
    Private Sub RemoteCall()
        Dim ReportParams As New DynamicArray
        Try
            ' A data object is created on first use when none was supplied through DmsDataControl.
            If IsNothing(dms) Then dms = New clsDmsData
            dms.CreateRecordOnly("temp_" & Name)
            ' ChrW(254) joins the program name and the caller's parameters so that the name
            ' arrives as the first field of a single dynamic array.
            ReportParams.StringVal = PopulateProgName & ChrW(254) & PopulateParams.StringVal
            dms.record("Temp_" & Name) = dms.CallProg("WIN.REPORT.POPULATE", ReportParams)
            _ReportName = dms.data("Temp_" & Name, 1, 0, 0)
            _PageCount = dms.datanumeric("Temp_" & Name, 2, 0, 0)
            dms.Delete("Temp_" & Name, 1, 0, 0)
            dms.Delete("Temp_" & Name, 1, 0, 0)
            PopulateDataSet()
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_RemoteCall - Error: " & ex.Message)
            DmsDataView = New DataView()
        End Try
    End Sub
    Private Sub PopulateDataSet()
        Dim i As Integer
        Dim totalColumns() As String = Nothing
        Try
            _DisplayDataType = Nothing
            _HiddenCols = Nothing
            ' The row-number heading # is renamed No. before the DataSet is built.
            i = dms.locate("Temp_" & Name, "#", 1, 0)
            If i > 0 Then dms.data("Temp_" & Name, 1, i) = "No."
            DmsDataSet = dms.BuildDataSet("Temp_" & Name)
            DmsDataView = New DataView(DmsDataSet.Tables(0))
            DataSource = DmsDataView
            GridView1.Columns.Clear()
            ' PopulateColumns creates one grid column per DataTable column, so grid index i-1
            ' matches type-code position i.
            GridView1.PopulateColumns()



            For i = 1 To dms.Dcount("Temp_" & Name, 1)
                Dim colType As String = dms.data("Temp_" & Name, 2, i)
                ' A later code overrides an earlier one; with S on column 2 and s on column 5,
                ' _SortColumn ends up as D4.
                If dms.data("Temp_" & Name, 2, i).IndexOf("S") <> -1 Then _SortColumn = i - 1
                If dms.data("Temp_" & Name, 2, i).IndexOf("s") <> -1 Then _SortColumn = "D" & i - 1
                If dms.data("Temp_" & Name, 2, i).IndexOf("T") <> -1 Then
                    If IsNothing(totalColumns) Then
                        ReDim totalColumns(0)
                        ReDim _subTots(0)
                    Else
                        ' Grows both arrays by one element and stores the zero-based index at the
                        ' end.
                        ReDim Preserve totalColumns(totalColumns.Length)
                        ReDim Preserve _subTots(_subTots.Length)
                    End If
                    totalColumns(totalColumns.Length - 1) = i - 1
                    _subTots(_subTots.Length - 1) = i - 1
                    ' ReDim Preserve to i-1 grows the array just far enough to hold this column;
                    ' any positions skipped in between stay Nothing.
                    If IsNothing(_DisplayDataType) Then
                        ReDim _DisplayDataType(i - 1)
                    Else
                        ReDim Preserve _DisplayDataType(i - 1)
                    End If

                    ' Only the first two letters decide the kind: TB, TR, TA, TX and TM give Bool,
                    ' Decimal, AverageNumber, MaxNumber and MinNumber. A bare T leaves the entry
                    ' as Nothing, which CalcTots treats as a count.
                    If colType.ToUpper.StartsWith("TB") Then _DisplayDataType(i - 1) = "Bool"
                    If colType.ToUpper.StartsWith("TR") Then _DisplayDataType(i - 1) = "Decimal"
                    If colType.ToUpper.StartsWith("TA") Then _DisplayDataType(i - 1) = "AverageNumber"
                    If colType.ToUpper.StartsWith("TX") Then _DisplayDataType(i - 1) = "MaxNumber"
                    If colType.ToUpper.StartsWith("TM") Then _DisplayDataType(i - 1) = "MinNumber"
                End If
                ' D and d are tested after T, so a code such as TRD first sets Decimal and then
                ' replaces it with Short Date.
                If dms.data("Temp_" & Name, 2, i).IndexOf("D") <> -1 Then
                    If IsNothing(_DisplayDataType) Then
                        ReDim _DisplayDataType(i - 1)
                    Else
                        ReDim Preserve _DisplayDataType(i - 1)
                    End If
                    _DisplayDataType(i - 1) = "Short Date"
                End If
                If dms.data("Temp_" & Name, 2, i).IndexOf("d") <> -1 Then
                    If IsNothing(_DisplayDataType) Then
                        ReDim _DisplayDataType(i - 1)
                    Else
                        ReDim Preserve _DisplayDataType(i - 1)
                    End If
                    _DisplayDataType(i - 1) = "Date Time"
                End If
                If dms.data("Temp_" & Name, 2, i).IndexOf("R") <> -1 Then
                    If IsNothing(_DisplayDataType) Then
                        ReDim _DisplayDataType(i - 1)
                    Else
                        ReDim Preserve _DisplayDataType(i - 1)
                    End If
                    ' R only guarantees a non-Nothing entry; a kind already set for the same
                    ' column is kept.
                    If IsNothing(_DisplayDataType(i - 1)) Then _DisplayDataType(i - 1) = ""
                End If
                If dms.data("Temp_" & Name, 2, i).IndexOf("H") <> -1 Then
                    If IsNothing(_HiddenCols) Then
                        ReDim _HiddenCols(0)
                    Else
                        ReDim Preserve _HiddenCols(_HiddenCols.Length)
                    End If
                    ' _HiddenCols is cleared at the start of this method, so only this load's
                    ' indexes are hidden.
                    _HiddenCols(_HiddenCols.Length - 1) = i - 1
                End If
                ' Every column gets an explicit edit flag on each load, so whether a column is
                ' editable depends only on B in the current codes.
                If dms.data("Temp_" & Name, 2, i).IndexOf("B") <> -1 Then
                    EditColumn(i - 1, True)
                Else
                    EditColumn(i - 1, False)
                End If

            Next
            ' When no column was flagged T, totalColumns is still Nothing and the empty Try
            ' absorbs the error raised by Length.
            Try
                If totalColumns.Length > 0 Then TotalCols = totalColumns
            Catch
            End Try
        Catch ex1 As Exception
            clsDmsData.LogError("DmsReport_PopulateDataSet - Error: " & ex1.Message)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Rebinds and formats the grid from the fields PopulateDataSet filled: best-fit widths, date
    ''' formats, hidden columns, the sort from _SortColumn and fixed view options, then totals.
    ''' </summary>
    Private Sub SetupTable(ByVal RefreshOnly As Boolean)
        Dim i As Integer
        Dim SortedAlready As Boolean = False
        Try
            GridControl1.DataSource = Nothing
            GridControl1.DataMember = ""
            ' The refresh-only path returns after a repaint, before any rebinding, sizing,
            ' formatting, sorting or totals.
            If RefreshOnly Then
                Me.Refresh()
                Exit Sub
            End If
            GridControl1.DataSource = DmsDataView
            For Each col As GridColumn In GridView1.Columns
                Try
                    Dim colsize As Integer = col.GetBestWidth
                    col.Resize(colsize)
                Catch
                End Try

            Next
            ' Any non-empty entry sets a date-time format type, and Date Time and Short Date add
            ' day-first patterns. Nothing entries compare equal to an empty string in Visual Basic
            ' and are skipped, but i still advances so it stays aligned with the column indexes.
            If Not IsNothing(_DisplayDataType) Then
                i = 0
                For Each DispType As String In _DisplayDataType
                    If Not DispType = "" Then
                        Try
                            GridView1.Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                            If DispType = "Date Time" Then GridView1.Columns(i).DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
                            If DispType = "Short Date" Then GridView1.Columns(i).DisplayFormat.FormatString = "dd/MM/yyyy"
                        Catch ex As Exception
                        End Try
                    End If
                    i = i + 1
                Next
            End If
            If Not IsNothing(_HiddenCols) Then
                For Each column In _HiddenCols
                    i = column
                    GridView1.Columns(i).Visible = False
                Next
            End If

            SortedAlready = False
            ' First pass: D2 sorts column 2 descending. A bare index sorts descending if its
            ' display kind is Short Date. If that lookup throws because the array is Nothing, too
            ' short or the entry is Nothing, the column sorts ascending instead; any other kind
            ' leaves it unsorted in this pass.
            If Not _SortColumn = "" Then
                GridView1.UnselectRow(0)
                Try
                    If _SortColumn.StartsWith("D") Then
                        Try
                            SortDescending(CType(_SortColumn.Remove(0, 1), Integer))
                            SortedAlready = True
                        Catch
                        End Try
                    Else
                        Try
                            If _DisplayDataType(_SortColumn).ToUpper = "SHORT DATE" Then
                                GridView1.Columns(CType(_SortColumn, Integer)).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                                SortedAlready = True
                            End If
                        Catch ex As Exception
                            SortAscending(CType(_SortColumn, Integer))
                            SortedAlready = True
                        End Try
                    End If
                Catch ex As Exception

                End Try
                ' Second pass, for a bare index the first pass left unsorted: if the index is
                ' below the column count, that column is sorted ascending by value, for example 3
                ' on a Decimal column.
                If Not SortedAlready Then
                    If IsNumeric(_SortColumn) Then
                        If CType(_SortColumn, Double) < GridView1.Columns.Count Then
                            Try
                                GridView1.Columns(CType(_SortColumn, Integer)).SortMode = ColumnSortMode.Value
                                GridView1.Columns(CType(_SortColumn, Integer)).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                                SortedAlready = True
                            Catch
                            End Try
                        End If
                    Else
                        Try
                            GridView1.Columns(CType(_SortColumn.Remove(0, 1), Integer)).SortMode = ColumnSortMode.Value
                            If _SortColumn.StartsWith("D") Then
                                GridView1.Columns(CType(_SortColumn.Remove(0, 1), Integer)).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                            Else
                                Try
                                    If _DisplayDataType(_SortColumn).ToUpper = "SHORT DATE" Then
                                        GridView1.Columns(CType(_SortColumn, Integer)).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                                    End If
                                Catch ex As Exception
                                    GridView1.Columns(CType(_SortColumn, Integer)).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                                End Try
                            End If
                        Catch
                        End Try
                    End If
                End If
            End If
            ' These options are reapplied on every load, overriding FilterBar and hiding the
            ' footer until CalcTots turns it back on.
            GridView1.OptionsView.ColumnAutoWidth = False
            GridView1.HorzScrollVisibility = Global.DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
            GridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
            GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            GridView1.OptionsView.ShowFooter = False
            GridView1.GroupPanelText = "Drag a column header to group by that column"
            GridView1.FocusRectStyle = DrawFocusRectStyle.RowFullFocus
            GridControl1.Visible = True
            Me.Refresh()
            Application.DoEvents()
            CalcTots()
            ' Scrolls back to the first row only when a sort was applied.
            If SortedAlready Then
                GridView1.TopRowIndex = 0
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_SetupTable - Error: " & ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Try
            RaiseEvent CellValueChanged(sender, e)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_GridView1_CellValueChanged - Error: " & ex.Message)
        End Try
    End Sub
    Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal column As DevExpress.XtraGrid.Columns.GridColumn, ByVal _value As Object)
        Try
            GridView1.SetRowCellValue(rowHandle, column, _value)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_SetRowCellValue - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Forwards the grid event unchanged so the host can choose an editor for each cell.
    ''' </summary>
    Private Sub gridview1_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs)
        Try
            RaiseEvent CustomRowCellEdit(sender, e)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_gridview1_RowStyle - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub gridview1_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
        Try
            RaiseEvent CustomUnboundColumnData(sender, e)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_gridview1_RowStyle - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub gridview1_DoubleClick(sender As Object, e As EventArgs)
        Try
            Dim hndl As Integer = GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)
            _rowSelected = hndl
            RaiseEvent RowSelected(hndl)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_gridview1_DoubleClick - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After a sort, focus moves to row handle 0, which is the first data row in the new order.
    ''' </summary>
    Private Sub gridview1_EndSorting(sender As Object, e As EventArgs)
        Try
            GridView1.FocusedRowHandle = 0
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Reports the absolute index of the column that lost focus and the visible position of the
    ''' focused row.
    ''' </summary>
    Private Sub gridview1_FocusedColumnChanged(sender As Object, e As FocusedColumnChangedEventArgs)
        Try
            Dim LastCol As Integer = e.PrevFocusedColumn.AbsoluteIndex
            Dim Lastrow As Integer = GridView1.GetVisibleIndex(GridView1.FocusedRowHandle)
            RaiseEvent RowColChange(sender, New RowColChangeEventArgs(LastCol, Lastrow))
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' prevIn carries the previous position between calls and is updated before the event is
    ''' raised.
    ''' </summary>
    Private Sub gridview1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs)
        Try
            Dim LastRow As Integer = prevIn
            Dim currentRow As Integer = GridView1.GetVisibleIndex(GridView1.FocusedRowHandle)
            prevIn = currentRow
            RaiseEvent RowColChange(sender, New RowColChangeEventArgs(LastRow, currentRow))
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Records the modifier keys, then passes the event to this control's own key handling so its
    ''' KeyDown subscribers also see grid keystrokes.
    ''' </summary>
    Private Sub gridview1_KeyDown(sender As Object, e As KeyEventArgs)
        Try
            CtrlPressed = e.Control
            ShiftPressed = e.Shift
            MyBase.OnKeyDown(e)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_gridview1_KeyDown - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub gridview1_KeyUp(sender As Object, e As KeyEventArgs)
        Try
            CtrlPressed = e.Control
            ShiftPressed = e.Shift
            MyBase.OnKeyUp(e)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_gridview1_KeyUp - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Hit-tests at the cursor's current position converted to grid coordinates, not at the event's
    ''' e.X and e.Y; only a data cell updates _colSelected, and the right button opens ctxGrid.
    ''' </summary>
    Private Sub gridview1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim view As GridView = sender
            Dim point As New System.Drawing.Point(e.X, e.Y)

            Dim point2 As New System.Drawing.Point()
            point2 = view.GridControl.PointToClient(MousePosition)
            Dim info As GridHitInfo = view.CalcHitInfo(point2)
            If info.HitTest = GridHitTest.RowCell Then
                _colSelected = info.Column.VisibleIndex
            End If

            Try
                If e.Button = MouseButtons.Right Then
                    ctxGrid.Show()
                End If
            Catch
            End Try

        Catch ex As Exception
            clsDmsData.LogError("DmsReport_gridview1_MouseUp - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the cell's display text along so handlers can choose colours from what the user sees
    ''' without looking it up again.
    ''' </summary>
    Private Sub gridview1_RowCellStyle(sender As Object, e As RowCellStyleEventArgs)
        Try

            Dim view As GridView = CType(sender, GridView)
            Dim CellText As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns(e.Column.FieldName))

            RaiseEvent FetchCellStyle(sender, e, CellText)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_gridview1_RowCellStyle - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the focused row handle, then raises RowSelected with that row's data-source index.
    ''' </summary>
    Private Sub GridView1_DoubleClick1(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Try
            Dim ColCnt As Integer
            Dim Col As GridColumn = GridView1.Columns(ColCnt)
            _rowSelected = GridView1.FocusedRowHandle
            Dim hndl As Integer = GridView1.GetDataSourceRowIndex(_rowSelected)
            RaiseEvent RowSelected(hndl)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_gridview1_DoubleClick - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub GridView1_RowClick1(sender As Object, e As RowClickEventArgs) Handles GridView1.RowClick
        Try
            _rowSelected = GridView1.FocusedRowHandle
            Dim hndl As Integer = GridView1.GetDataSourceRowIndex(_rowSelected)
            RaiseEvent RowClicked(hndl)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Negative handles belong to group rows and special rows such as the auto-filter row, so
    ''' styling is offered only for data rows, and never during a load.
    ''' </summary>
    Private Sub gridview1_RowStyle(sender As Object, e As RowStyleEventArgs)
        Try
            If Not _BuildingTable Then
                If e.RowHandle < 0 Then Exit Sub
                RaiseEvent FetchRowStyle(sender, e)
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_gridview1_RowStyle - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Raises RowClicked the same way a click does, using the focused row rather than the
    ''' selection.
    ''' </summary>
    Private Sub gridview1_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs)
        Try
            _rowSelected = GridView1.FocusedRowHandle
            Dim hndl As Integer = GridView1.GetDataSourceRowIndex(_rowSelected)
            RaiseEvent RowClicked(hndl)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_gridview1_SelectionChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unselects the row last touched by the Item accessors before the order changes.
    ''' </summary>
    Private Sub gridview1_StartSorting(sender As Object, e As EventArgs)
        Try
            GridView1.UnselectRow(_currRowHandle)

        Catch ex As Exception
            clsDmsData.LogError("DmsReport_gridview1_StartSorting - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Aborts each page thread this control started, swallowing errors per thread, then disposes
    ''' the base control.
    ''' </summary>
    Protected Overloads Sub Dispose()
        Try
            For Each thrd As Threading.Thread In _threadsLaunched
                Try
                    thrd.Abort()
                    thrd = Nothing
                Catch ex As Exception

                End Try
            Next
            _threadsLaunched = Nothing
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_Dispose - Error: " & ex.Message)
        End Try
        MyBase.Dispose()
    End Sub

    Private Sub GridView1_SelectionChanged1(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView1.SelectionChanged

    End Sub
End Class
