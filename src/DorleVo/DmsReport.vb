' Declares the fields and events of a DevExpress user control built around one grid control with
' several alternative views, including tile views whose columns hold job and technician data. It
' also declares a radial menu of export, copy and print buttons managed by a bar manager. Every
' control field is declared WithEvents, so methods of the class can handle its events with Handles
' clauses.
Imports DevExpress.Utils.DirectXPaint
Imports DevExpress.Utils.Filtering
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraLayout.Demos
Imports DevExpress.XtraPrinting
Imports DmsBusinessLogic
Imports PrideRel
Imports Navigator
Imports Navigator.Core.Common
Imports Navigator.Core.External

Partial Public Class DmsReport
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' GridControl1 and GridView1 are Public, unlike most other controls here, so code outside the
    ''' class can reach the grid and its main view directly.
    ''' </summary>
    Public WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Public WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents CardView1 As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents WinExplorerView1 As DevExpress.XtraGrid.Views.WinExplorer.WinExplorerView
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents LayoutViewCard1 As DevExpress.XtraGrid.Views.Layout.LayoutViewCard
    Friend WithEvents TileView1 As DevExpress.XtraGrid.Views.Tile.TileView
    ''' <summary>
    ''' The radial menu and the bar buttons below need BarManager1, since DevExpress bar items
    ''' belong to a bar manager.
    ''' </summary>
    Friend WithEvents RadialMenu1 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents btnExportCsv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExporttoExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCopyCell As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The four dock controls give BarManager1 a docking area on each edge of the control.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrint2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCopyRow2 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' These tile view columns carry job fields such as job number, registration and status.
    ''' </summary>
    Friend WithEvents JobNo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents RegNo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents CusName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Status As DevExpress.XtraGrid.Columns.TileViewColumn
    ''' <summary>
    ''' TcardView and TechTcard are Public, so outside code can read or configure these tile views.
    ''' </summary>
    Public WithEvents TcardView As DevExpress.XtraGrid.Views.Tile.TileView
    Public WithEvents TechTcard As DevExpress.XtraGrid.Views.Tile.TileView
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
    Friend WithEvents pleasewait As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' dms is Private but WithEvents, so this class can handle events raised by its clsDmsData
    ''' instance.
    ''' </summary>
    Private WithEvents dms As clsDmsData

    ''' <summary>
    ''' Only this class can raise these events, through RaiseEvent; other code can only subscribe to
    ''' them.
    ''' </summary>
    Public Event TCardClicked As EventHandler
    Public Event PopulateComplete As PopulateCompleteEventHandler

End Class
