' Declares the designer-managed members of the frmSales360 form, which inherits frmDmsBase and
' implements ifrmSales360. They are a scheduler with its storage, a ribbon with pages, groups and
' buttons, a radial menu, a tile grid with its columns, two reports on a tab control, a timer and
' a background worker. Three private fields hold a DataSet, a DataView and a scheduler time
' interval. Dispose releases the component container before handing off to the base form.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraScheduler
Imports TalvoTia
Imports DorleVo
Imports DmsDiary
Imports DmsSales.DmsSalesOrder

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSales360
    Inherits TalvoTia.frmDmsBase
    Implements ifrmSales360

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are declared WithEvents, methods with Handles clauses can attach to their
    ''' events. The scheduler and its storage are separate objects.
    ''' </summary>
    Friend WithEvents todayCalendar As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents todayCalendarStorage As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCreateEnquiry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddReminder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnQuotationOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnWeekView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAllEnquiries As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnMainView As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents WorkspaceManager1 As DevExpress.Utils.WorkspaceManager
    Friend WithEvents btnNewTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNewAppointment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RadialMenu1 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' TileView is typed as a GridControl, and TileView2 is the DevExpress TileView. Go by these
    ''' types, not the names. The TileViewColumn fields that follow are tile view columns.
    ''' </summary>
    Friend WithEvents TileView As DevExpress.XtraGrid.GridControl
    Friend WithEvents TileView2 As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents EnqNo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents CustomerName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Purpose As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Type As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents Progress As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents rptOutstandingEnquiries As DorleVo.DmsReport
    Friend WithEvents rbpReport As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnHandoverDiary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOrderBook As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTelephoneBook As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Clock As DevExpress.XtraGrid.Columns.TileViewColumn
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread. The BackgroundWorker runs DoWork on a
    ''' thread-pool thread, so controls must not be touched from DoWork.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents FollowUp As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents tabActivity As DorleVo.NavTabControl
    Friend WithEvents tpgOverdue As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpgReminders As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rtpReminders As DorleVo.DmsReport
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

    ''' <summary>
    ''' These fields start as Nothing because no initializer is given. Code that reads them must run
    ''' only after they are assigned.
    ''' </summary>
    Private _dsTile As DataSet
    Private _dvTile As DataView
    ''' <summary>
    ''' This also starts as Nothing until it is assigned.
    ''' </summary>
    Private _selectedTime As DevExpress.XtraScheduler.TimeInterval

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer created no container. AndAlso skips the call in
        ' that case. When disposing is False, as on the finalizer path, no managed objects are
        ' touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on both paths, so the inherited form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
