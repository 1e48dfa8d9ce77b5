Imports System.Windows.Forms.ColumnHeader
Imports DevExpress.Spreadsheet
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Windows
Imports System.Diagnostics
Imports System.Threading
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports Microsoft.VisualBasic
Imports DevExpress.XtraGrid.Views.BandedGrid
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SolrifenReport
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base class is disposed even if disposing the
        ' component list throws. When disposing is False the call comes from finalization, so
        ' the managed components are left alone.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls. If one of these fields is
    ''' given a new instance, the handlers move to the new instance and stop firing for the old
    ''' one.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents CardView1 As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents WinExplorerView1 As DevExpress.XtraGrid.Views.WinExplorer.WinExplorerView
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents LayoutViewCard1 As DevExpress.XtraGrid.Views.Layout.LayoutViewCard
    Friend WithEvents TileView1 As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents RadialMenu1 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents btnExportCsv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExporttoExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCopyCell As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrint2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCopyRow2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents JobNo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents RegNo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents CusName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Status As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TcardView As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents TechTcard As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents TechName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TimeIn As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents JobStatus As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents CurrentJob As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TimeAlloc As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TimeTaken As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents IsTechIn As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents AccountNo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents VhcStatus As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents DateOut As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TimeOut As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents DueOutSort As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents pleasewait As PictureBox

    ''' <summary>
    ''' Row and column breaks use two different single characters, so each one can be told apart
    ''' from the other within the same string. Changing either value changes how every packed
    ''' string is read.
    ''' </summary>
    Private Shared ReadOnly RowDelimiter As Char = Chr(254)
    Private Shared ReadOnly ColDelimiter As Char = Chr(253)
    ''' <summary>
    ''' These Type objects are Shared ReadOnly, so all instances of the control compare against
    ''' the same objects and none of them can be reassigned.
    ''' </summary>
    Private Shared ReadOnly _typeDecimal As Type = GetType(Decimal)
    Private Shared ReadOnly _typeDateTime As Type = GetType(DateTime)
    Private Shared ReadOnly _typeBoolean As Type = GetType(Boolean)
    Private Shared ReadOnly _typeInteger As Type = GetType(Integer)
    Private ThreadPopulate As Thread
    ''' <summary>
    ''' Threads started by the control are kept in this list, separate from the single
    ''' ThreadPopulate reference.
    ''' </summary>
    Private _threadsLaunched As List(Of Thread)
    ''' <summary>
    ''' The focus state is kept as Integer row handles and indexes. In GridView, negative row
    ''' handles mean group rows or special rows, not data rows.
    ''' </summary>
    Private _sortedRowZero As Integer
    Private _currRowHandle As Integer
    Private _rowSelected As Integer
    Private _colSelected As Integer
    Private PopulateParams As PrideRel.DynamicArray
    Private PopulateProgName As String
    Private _ReportName As String
    Private _HiddenCols As String()
    Private _DisplayDataType As String()
    Private MultilineCols As String()
    Private _SortColumn As String
    Private _RecordName As String
    Private _AmcList As Integer()
    Private _HeadingList As String()
    Private _DataTypes As String()
    Private _BoundArray As String
    Private _PageCount As Integer
    Private _subTots As Integer()
    Private _DisableDefaultRightClick As Boolean

    ''' <summary>
    ''' Because this field is WithEvents, any handler declared with Handles solrifen follows
    ''' whatever object the field holds. Setting it to Nothing detaches those handlers.
    ''' </summary>
    Friend WithEvents solrifen As clsSolrifenData
    Private m_Totals As Decimal()
    Private m_TotalCols As String()

    Private _focusedRowhandle As Integer

    ''' <summary>
    ''' These flags record whether the Ctrl or Shift modifier key is down.
    ''' </summary>
    Private CtrlPressed As Boolean
    Private ShiftPressed As Boolean

    Private _splits As List(Of Split)
    Private _showFilter As Boolean
    Private _showGroup As Boolean
    Private _allowSort As Boolean
    Private _allowColMove As Boolean
    Private _scrollTrack As Boolean
    Private _editable As Boolean
    Private _alternatingRows As Boolean
    Private _multiSelectRows As Boolean

    Public Event TCardClicked As EventHandler
    Private _colTypeList As IList(Of ReportColumn)
    Private _activeFilterString As String

    Private TmpRecordName As Object

    ''' <summary>
    ''' Each event below has its description on the line that follows it.
    ''' </summary>
    Public Event PopulateComplete As PopulateCompleteEventHandler
    '  Raised when datatable is updated and grid refreshed
    Public Event RowSelected As RowSelectedEventHandler
    '  Raised when a row is selected by user
    Public Event RowClicked As RowClickedEventHandler
    '  Raised when a row is clicked
    Public Event RowColChange As RowColChangeEventHandler
    '  Raised when focused row or column has changed
    Public Event FetchRowStyle As FetchRowStyleEventHandler
    '  Raised per row when row requires a draw style
    Public Event FetchCellStyle As FetchCellStyleEventHandler
    '  Raised for row and column when cell requires a draw style
    Public Event CellValueChanged As CellValueChangedEventHandler
    '  Raised when user edits a cell
    Public Event EditValueChanged As EditValueChangedEventHandler
    '  Raised when edit value is changed i.e. before focus change and update to cell
    Public Event CustomRowCellEdit As CustomRowCellEditEventHandler
    '  Raised when cell edit is about to start - allows user to inject correct edit control into cell
    Public Event CustomUnboundColumnData As CustomUnboundColumnDataEventHandler
    Private _TimeAwareColouring As Boolean
    Private _CacheResults As Boolean
    Private _WrapCellPointer As Boolean
    Private _MarqueeStyle As Object
    Private _Heading As String
    Private _GroupByCaption As String
    Private _AllowUpdateOnBlur As Boolean
    Private _CaptionHeight As Integer

#Region "Properties"
    ''' <summary>
    ''' Colours used when a group row is drawn collapsed and when it is drawn expanded.
    ''' </summary>
    Private _CollapseColor As Color
    Private _ExpandColor As Color

    Private _FetchRowStyles As Boolean


    Private _toolTipController As DevExpress.Utils.ToolTipController
    Private _numericSortColumns As HashSet(Of Integer)  'Used by custom sort to treat columns as numeric.

    'When re-building multiple tcards in same thread mode (so columns don't have to be re-built on each tcard) 
    'set _BuildingTable True so RowSelected event doesn't get triggered when grid switches to each new TCard row at grid initialisation during a rebuild.
    Private _BuildingTable As Boolean
    Private _LookupDataSource As List(Of Navigator.Core.Common.LookupItem)
    Private _ComboBoxSource As List(Of String) 'To indicate cell is an editable combobox
    'To indicate that export is in progress.
    Private _ExportInProgress As Boolean
    Private prevIn As Integer

    ''' <summary>
    ''' This is a second row-selection event, declared apart from RowSelected with its own
    ''' handler type. Subscribers to one do not receive the other.
    ''' </summary>
    Public Event RowSelected2 As RowSelected2EventHandler

#End Region

End Class
