' Wraps a DevExpress grid (GridControl1 showing GridView1) in a user control. It exposes events to
' the host and a set of properties and methods that either keep a plain value in a private field
' or pass settings straight to GridView1's options, appearance, filters and columns. Some setters,
' such as AlternatingRows, ScrollTrack, AllowColumnMove, AllowSort and MultiSelect, do both: they
' save the flag first and then apply it to the view. Most members catch exceptions and either log
' them through clsDmsData.LogError or drop them, and getters that fail return 0, False or Nothing
' instead of throwing.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Partial Public Class DmsReport
    Inherits DevExpress.XtraEditors.XtraUserControl

    'an entire set of little properties to control access to the grid structure 
    'from the outside world.

    'so we can raise events to the outside world so they can process as appropriate

    <Obsolete("This method is now obsolete, use RowSelected2")>
    Public Event RowSelected As RowSelectedEventHandler
    ''' <summary>
    ''' Like RowSelected, these events use the named handler delegates, so each delegate's signature
    ''' sets the arguments a host handler receives.
    ''' </summary>
    Public Event RowColChange As RowColChangeEventHandler
    Public Event FetchCellStyle As FetchCellStyleEventHandler
    Public Event CellValueChanged As CellValueChangedEventHandler
    Public Event CustomRowCellEdit As CustomRowCellEditEventHandler
    Public Event CustomUnboundColumnData As CustomUnboundColumnDataEventHandler

    'added to toggle doing the smart things on columns representing action dates
    Private _TimeAwareColouring As Boolean
    ''' <summary>
    ''' Only stored and returned through CacheResults, and nothing here changes the grid because of
    ''' it.
    ''' </summary>
    Private _CacheResults As Boolean

    ''' <summary>
    ''' These five fields only back the matching properties below, and setting them leaves GridView1
    ''' unchanged.
    ''' </summary>
    Private _WrapCellPointer As Boolean
    Private _MarqueeStyle As Object
    Private _Heading As String
    Private _GroupByCaption As String
    Private _AllowUpdateOnBlur As Boolean


    ''' <summary>
    ''' Also plain backing values: CaptionHeight, CollapseColor, ExpandColor and FetchRowStyles only
    ''' store and return them.
    ''' </summary>
    Private _CaptionHeight As Integer
    Private _CollapseColor As Color
    Private _ExpandColor As Color
    Private _FetchRowStyles As Boolean

    ''' <summary>
    ''' Setting this does not bind the grid. Binding happens only through DataSource or
    ''' SourceDataView.
    ''' </summary>
    ' Public Property DataView() As DataView  (stands in full in DmsReport.2.vb)

    Public Property TimeAwareColouring() As Boolean
        Get
            Return _TimeAwareColouring
        End Get
        Set(value As Boolean)
            _TimeAwareColouring = value
        End Set
    End Property

    Public Property CacheResults() As Boolean
        Get
            Return _CacheResults
        End Get
        Set(value As Boolean)
            _CacheResults = value
        End Set
    End Property

    ''' <summary>
    ''' Reads from and writes to the view's appearance objects and does not keep a font of its own.
    ''' </summary>
    Public Property ReportFont() As Font
        Get
            Try
                ' Takes the font of the first appearance object. If there are none,
                ' ElementAtOrDefault gives Nothing, reading .Font then throws, and the Catch
                ' returns Nothing.
                Return GridView1.Appearance.Cast(Of Object)().ElementAtOrDefault(0).Font
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
        Set(value As Font)
            ' Errors in this setter are swallowed without logging. A failure partway through can
            ' leave some appearances with the new font and the columns not refitted.
            Try
                ' Keep the caller's auto-width setting so BestFitColumns runs with auto width on
                ' and the original setting is restored afterwards. The value passed in is first
                ' assigned to every appearance object of the view.
                For Each appearance As Object In GridView1.Appearance.Cast(Of Object)()
                    ' appearance is typed Object, so Font is assigned by late binding at run time.
                    ' An object with no settable Font property throws here and ends the loop.
                    appearance.Font = value
                Next
                Dim autoWidth As Boolean = GridView1.OptionsView.ColumnAutoWidth
                GridView1.OptionsView.ColumnAutoWidth = True
                GridView1.BestFitColumns()
                GridView1.OptionsView.ColumnAutoWidth = autoWidth
            Catch ex As Exception
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Only records the flag and does not change GridView1's menus or options.
    ''' </summary>
    Public Property DisableDefaultRightClick() As Boolean
        Get
            Return _DisableDefaultRightClick
        End Get
        Set(value As Boolean)
            _DisableDefaultRightClick = value
        End Set
    End Property

    ''' <summary>
    ''' ColIndex is a position in GridView1.Columns, not a field name. Anchoring and unanchoring
    ''' both set Fixed directly, so calling either twice does nothing extra.
    ''' </summary>
    Public Sub AnchorColumn(ColIndex As Integer, Anchored As Boolean)
        Try
            If Anchored Then
                ' FixedStyle.Left keeps the column visible at the left edge during horizontal
                ' scrolling. A bad index is logged and otherwise ignored.
                GridView1.Columns(ColIndex).Fixed = FixedStyle.Left
            Else
                ' FixedStyle.None returns the column to the normal scrolling area.
                GridView1.Columns(ColIndex).Fixed = FixedStyle.None
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_AnchorColumn - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the ReportFont setter, this does not turn on ColumnAutoWidth first, so the fitted
    ''' widths depend on the view's current auto-width setting. Errors are not logged.
    ''' </summary>
    Public Sub AutoWidthColumn()
        Try
            GridView1.BestFitColumns()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' show switches editing on or off for one column. For example, EditColumn(2, False) sets
    ''' AllowEdit to False on column 2, and if that column's editor is an image combo box, it also
    ''' sets that editor to ReadOnly. Other editor types only get the AllowEdit change.
    ''' </summary>
    Public Sub EditColumn(ColIndex As Integer, show As Boolean)
        Try
            GridView1.Columns(ColIndex).OptionsColumn.AllowEdit = show
            Dim columnEdit As RepositoryItem = GridView1.Columns(ColIndex).ColumnEdit
            ' RepositoryItem has no shared ReadOnly flag in this code path, so only the image
            ' combo box case is cast and changed.
            If TypeOf columnEdit Is RepositoryItemImageComboBox Then
                CType(columnEdit, RepositoryItemImageComboBox).ReadOnly = Not show
            End If
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_EditColumn - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Column is a field name looked up in GridView1.Columns, and FilterString becomes the filter
    ''' criteria with an empty display text.
    ''' </summary>
    Public Sub FilterView(Column As String, FilterString As String)
        Try
            Dim view As ColumnView = GridView1
            Dim filterInfo As New ViewColumnFilterInfo(view.Columns(Column), New ColumnFilterInfo(FilterString, ""))
            ' ActiveFilter.Add appends, so repeated calls combine filters on several columns until
            ' ClearFilterView or ClearSavedFilter runs. Any failure here is logged and
            ' otherwise ignored.
            view.ActiveFilter.Add(filterInfo)
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_FilterView - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the whole ActiveFilterString, so filters added by the other overload are dropped.
    ''' For example, FilterView("Done") leaves the single filter "[Done] = True".
    ''' </summary>
    Public Sub FilterView(column As String)
        Try
            ' DisplayText mode makes the column's filter work on the shown text rather than the
            ' raw cell value.
            GridView1.Columns(column).FilterMode = ColumnFilterMode.DisplayText
            GridView1.ActiveFilterString = "[" & column & "] = True"
        Catch ex As Exception
            clsDmsData.LogError("DmsReport_FilterView - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the view's filter but leaves _activeFilterString as it was. Errors are swallowed.
    ''' </summary>
    Public Sub ClearFilterView()
        Try
            GridView1.ActiveFilter.Clear()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike ClearFilterView, this also empties the saved filter string and has no Try, so an
    ''' exception from the view reaches the caller.
    ''' </summary>
    Public Sub ClearSavedFilter()
        _activeFilterString = String.Empty
        GridView1.ActiveFilter.Clear()
    End Sub

    ''' <summary>
    ''' Uses the view's RowCount, so the number follows the view's current filtering rather than the
    ''' number of rows in the bound DataView.
    ''' </summary>
    Public ReadOnly Property VisibleRowCount() As Integer
        Get
            Try
                Return GridView1.RowCount
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_VisibleRowCount - Error:  " & ex.Message)
                Return 0
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Turns the stored row handle in _rowSelected into its position among the view's visible rows.
    ''' Handle and position differ once rows are sorted, grouped or filtered. When it fails it
    ''' returns 0, which is also the first visible position.
    ''' </summary>
    Public ReadOnly Property CurrentVisibleRowIndex() As Integer
        Get
            Try
                Return GridView1.GetVisibleIndex(_rowSelected)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_CurrentVisibleRowIndex - Error: " & ex.Message)
                Return 0
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Hidden from the designer's property grid. It reads the view's focused handle directly,
    ''' unlike CurrentVisibleRowHandle, which returns the stored _rowSelected.
    ''' </summary>
    <Browsable(False)>
    Public ReadOnly Property FocusedRowhandle() As Integer
        Get
            Return GridView1.FocusedRowHandle
        End Get
    End Property

    ''' <summary>
    ''' Only FocussedRowStyle.Solid turns on the focused row's border colour, and every other value
    ''' turns it off. Errors are swallowed.
    ''' </summary>
    Public Sub SetRowFocusRect(Stylie As FocussedRowStyle)
        Try
            If Stylie = FocussedRowStyle.Solid Then
                GridView1.Appearance.FocusedRow.Options.UseBorderColor = True
            Else
                GridView1.Appearance.FocusedRow.Options.UseBorderColor = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Has no backing field, so the getter always shows the view's current setting.
    ''' </summary>
    Public Property ShowSelectedCell() As Boolean
        Get
            Return GridView1.OptionsSelection.EnableAppearanceFocusedCell
        End Get
        Set(value As Boolean)
            GridView1.OptionsSelection.EnableAppearanceFocusedCell = value
        End Set
    End Property

    ''' <summary>
    ''' Shows or hides the view's auto-filter row directly, with no backing field.
    ''' </summary>
    Public Property AutoFilter() As Boolean
        Get
            Return GridView1.OptionsView.ShowAutoFilterRow
        End Get
        Set(value As Boolean)
            GridView1.OptionsView.ShowAutoFilterRow = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the raw handle in _rowSelected without converting it. Use CurrentVisibleRowIndex
    ''' when the on-screen position is needed.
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
    ''' Keeps a reference to the caller's array, since assigning an array does not copy it. Later
    ''' changes to that array are seen through m_TotalCols.
    ''' </summary>
    Public WriteOnly Property TotalCols() As String()
        Set(value As String())
            Try
                m_TotalCols = value
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_TotalCols - Error: " & ex.Message)
            End Try
        End Set
    End Property

    Public Property WrapCellPointer() As Boolean
        Get
            Return _WrapCellPointer
        End Get
        Set(value As Boolean)
            _WrapCellPointer = value
        End Set
    End Property

    Public Property MarqueeStyle() As Object
        Get
            Return _MarqueeStyle
        End Get
        Set(value As Object)
            _MarqueeStyle = value
        End Set
    End Property

    Public Property Heading() As String
        Get
            Return _Heading
        End Get
        Set(value As String)
            _Heading = value
        End Set
    End Property

    Public Property GroupByCaption() As String
        Get
            Return _GroupByCaption
        End Get
        Set(value As String)
            _GroupByCaption = value
        End Set
    End Property

    Public Property AllowUpdateOnBlur() As Boolean
        Get
            Return _AllowUpdateOnBlur
        End Get
        Set(value As Boolean)
            _AllowUpdateOnBlur = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored _colSelected and does not query GridView1.
    ''' </summary>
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
    ''' The setter saves _alternatingRows before the Try, so the flag changes even if applying it to
    ''' the view fails.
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
        Set(value As Boolean)
            _alternatingRows = value
            Try
                ' Even-row and odd-row appearances are always turned on or off together.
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

    Public Property CaptionHeight() As Integer
        Get
            Return _CaptionHeight
        End Get
        Set(value As Integer)
            _CaptionHeight = value
        End Set
    End Property

    Public Property CollapseColor() As Color
        Get
            Return _CollapseColor
        End Get
        Set(value As Color)
            _CollapseColor = value
        End Set
    End Property

    Public Property ExpandColor() As Color
        Get
            Return _ExpandColor
        End Get
        Set(value As Color)
            _ExpandColor = value
        End Set
    End Property

    Public Property FetchRowStyles() As Boolean
        Get
            Return _FetchRowStyles
        End Get
        Set(value As Boolean)
            _FetchRowStyles = value
        End Set
    End Property

    ''' <summary>
    ''' The getter casts GridControl1.DataSource to DataView, so binding any other source type makes
    ''' it throw. The setter ignores Nothing, so this property cannot unbind the grid. Use
    ''' DataSource for that.
    ''' </summary>
    Public Property SourceDataView() As DataView
        Get
            Return CType(GridControl1.DataSource, DataView)
        End Get
        Set(value As DataView)
            If Not IsNothing(value) Then
                GridControl1.DataSource = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reads from GridView1 but writes to GridControl1. Setting it, even to Nothing, also makes the
    ''' grid control visible.
    ''' </summary>
    Public Property DataSource() As DataView
        Get
            Return CType(GridView1.DataSource, DataView)
        End Get
        Set(value As DataView)
            GridControl1.DataSource = value
            GridControl1.Visible = True
        End Set
    End Property

    ''' <summary>
    ''' The value is converted with CStr before it is assigned, and conversion or assignment errors
    ''' are logged and not passed on.
    ''' </summary>
    Public Property DataMember() As Object
        Get
            Try
                Return GridControl1.DataMember
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DataMember - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(value As Object)
            Try
                GridControl1.DataMember = CStr(value)
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_DataMember - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The saved flag maps only to DefaultBoolean.True or DefaultBoolean.False, so this property
    ''' never sets the view back to DefaultBoolean.Default.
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
        Set(value As Boolean)
            _scrollTrack = value
            Try
                If _scrollTrack Then
                    GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                Else
                    GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                End If
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_ScrollTrack - Error: " & ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same pattern: the field is saved first, then GridView1's column-moving option is set to
    ''' match.
    ''' </summary>
    Public Property AllowColumnMove() As Boolean
        Get
            Try
                Return _allowColMove
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_AllowColumnMove - Error: " & ex.Message)
                Return False
            End Try
        End Get
        Set(value As Boolean)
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

    ''' <summary>
    ''' Saves _allowSort and then sets whether users can sort from the view. Failures are logged
    ''' after the field has already changed.
    ''' </summary>
    Public Property AllowSort() As Boolean
        Get
            Try
                Return _allowSort
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_AllowSort - Error: " & ex.Message)
                Return False
            End Try
        End Get
        Set(value As Boolean)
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

    ''' <summary>
    ''' Saves _multiSelectRows, then switches the view between single-row and multi-row selection.
    ''' Errors are logged.
    ''' </summary>
    Public Property MultiSelect() As Boolean
        Get
            Try
                Return _multiSelectRows
            Catch ex As Exception
                clsDmsData.LogError("DmsReport_MultiSelect - Error: " & ex.Message)
                Return False
            End Try
        End Get
        Set(value As Boolean)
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

End Class
