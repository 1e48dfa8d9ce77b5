' Designer-side part of a dashboard form built on frmDmsBase: it disposes the form's component
' container and declares ribbon, tab and DmsReact controls, plus fields holding a date string, a
' tile DataSet and DataView, a selected TimeInterval and a tile view.
Imports System.ComponentModel
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Tile
Imports DorleVo
Imports DmsDiary
Imports DevExpress.XtraScheduler
Imports TalvoTia
Imports DmsSalesOrder
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTab
Imports DevExpress.XtraBars.Docking2010
Imports QualaVel
Imports JalriTo
Imports WinFormHtmlEditor

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmSales360New
    Inherits TalvoTia.frmDmsBase
    Implements ifrmSales360

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when Dispose is called explicitly (disposing is True), not
        ' during finalization, and only if a container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs on both paths, after the container has been released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ribbonDashboard As RibbonPage
    Friend WithEvents RibbonPageGroup14 As RibbonPageGroup
    Friend WithEvents RibbonPage2 As RibbonPage
    Friend WithEvents XtraTabDashboard As XtraTabPage
    Friend WithEvents reactDashboard As DorleVo.DmsReact

    Dim _date As String
    Dim _dsTile As DataSet
    Dim _dvTile As DataView
    Dim _selectedTime As TimeInterval
    ''' <summary>
    ''' WithEvents lets the tile view's events be bound with Handles clauses.
    ''' </summary>
    Dim WithEvents _enquiries As DevExpress.XtraGrid.Views.Tile.TileView

    Dim rows As Integer
End Class
