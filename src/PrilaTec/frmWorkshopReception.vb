' Declares the controls of a form that inherits from TalvoTia.frmDmsBase, along with the private
' state the form keeps between events. Its Dispose override releases the component container
' before the base form does its own cleanup. Every control is a WithEvents field, so handlers
' bound with Handles follow whichever instance the field holds. The private fields hold child form
' instances, a background task, a cached list of report items, saved grid sort settings and a few
' flags, all of which start as Nothing, zero or False.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.Data.Common
Imports DevExpress.Data.Linq.Helpers
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraExport.Helpers
Imports DevExpress.Utils
Imports MinoZa
Imports DevExpress.Utils.Behaviors.Common
Imports System.Threading.Tasks
Imports DevExpress.Charts.Native
Imports DevExpress.XtraBars.Docking

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWorkshopReception
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not from the
        ' finalizer. The Nothing check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose runs last and runs whether or not a container existed, so the inherited
        ' form always gets its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one of them moves any
    ''' Handles-bound handlers to the new instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents Navbutton1 As DevExpress.XtraBars.Docking2010.WindowsUIButton
    Friend WithEvents Navbutton2 As DevExpress.XtraBars.Docking2010.WindowsUIButton
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents chkMyJobsOnly As DorleVo.DmsCheckBox
    Friend WithEvents chkFilterToday As DorleVo.DmsCheckBox
    Friend WithEvents chkFilterPartsOnly As DorleVo.DmsCheckBox
    Friend WithEvents chkMotDiary As DorleVo.DmsCheckBox
    Friend WithEvents lblDiaryDate As DorleVo.DmsLabel
    Friend WithEvents txtDiaryDate As DorleVo.DmsTextBox
    Friend WithEvents btnPrevDay As DorleVo.DmsButton
    Friend WithEvents btnNextDay As DorleVo.DmsButton
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents QutationsWS As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PopupControlContainer1 As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents BarToggleSwitchItem1 As DevExpress.XtraBars.BarToggleSwitchItem
    Friend WithEvents TabVhcJobs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents VhcKanbanReport1 As VhcKanbanReport
    Friend WithEvents TCardToolTip As DevExpress.Utils.ToolTipController
    Friend WithEvents pnlWarningsVHC As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblVhcWarnings As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents pnlWarningsBookings As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblBookingsWarning As DorleVo.DmsLabel
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents tabFollowUpsNew As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pnlFollowups As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbFollowups As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents TileView As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridViewFollowUps As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TileView2 As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents EnqNo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents CustomerName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Purpose As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Type As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Progress As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Clock As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents FollowUp As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabvehicledashboard As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnWorkshopControl As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCategoryFilter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblCategory As DorleVo.DmsLabel
    Friend WithEvents DmsGroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents grpWarnings As DorleVo.DmsGroupControl
    Friend WithEvents cbEnablePreview As DorleVo.DmsCheckBox
    Friend WithEvents chkControllerView As DorleVo.DmsCheckBox


    ''' <summary>
    ''' Holds a single instance reference, so reopening can reuse this object instead of creating a
    ''' second one.
    ''' </summary>
    Private _frmMot As frmMotDiary

    ''' <summary>
    ''' Only the most recently assigned task is referenced here, and the field stays Nothing until a
    ''' task is stored.
    ''' </summary>
    Private _populationTask As Task

    ''' <summary>
    ''' The list stays Nothing until it is populated, so any reader must handle Nothing as well as
    ''' an empty list.
    ''' </summary>
    Private _allVhcJobs As List(Of VhcReportItem)


    ''' <summary>
    ''' Shared ReadOnly values are set once for the type, and this one has an unspecified
    ''' DateTimeKind and a midnight time of day.
    ''' </summary>
    Private Shared ReadOnly s_pickEpoch As DateTime = New DateTime(1967, 12, 31)

    ''' <summary>
    ''' Because the field is typed Object, the value 280 is stored as a boxed Integer and needs a
    ''' conversion such as CInt before arithmetic.
    ''' </summary>
    Private Shared ReadOnly s_panelMotOriginalWidth As Object = 280

    ''' <summary>
    ''' Each tuple keeps a column's name, its sort direction and its SortIndex, so ordering the
    ''' entries by SortIndex restores the priority of a multi-column sort.
    ''' </summary>
    Private savedSortState As List(Of (ColumnName As String, SortOrder As DevExpress.Data.ColumnSortOrder, SortIndex As Integer))

    Private _frmTCard As frmReceptionTCard

    ''' <summary>
    ''' This field has the same type as _frmTCard but is a separate field, so two instances can be
    ''' open and tracked independently.
    ''' </summary>
    Private _frmTCardEstimates As frmReceptionTCard

    ''' <summary>
    ''' Defaults to zero until it is assigned.
    ''' </summary>
    Private _realRow As Integer

    ''' <summary>
    ''' Defaults to False until it is assigned.
    ''' </summary>
    Private _CardView As Boolean

    Private _WorkshopControl As DevExpress.XtraTab.XtraTabPage

    Private _ControlScreen As DorleVo.DmsReact

End Class
