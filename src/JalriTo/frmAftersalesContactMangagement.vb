' Declares the state that the partial aftersales contact form, derived from frmDmsBase, keeps,
' along with its WithEvents controls; no logic runs here.
Imports DorleVo
Imports JalriTo.ActionList.WorkshopInfo
Imports System.ComponentModel

Imports TalvoTia
Imports DmsObjects
Imports JalriTo.ActionList
Imports EvlaTo

Partial Public Class frmAftersalesContactMangagement

    Inherits TalvoTia.frmDmsBase

#Region "Declarations"

    Private _wi As ActionList.WorkshopInfo.Item

    Private _currMeth As AftersalesContactManagement.ContactMethodType

    ''' <summary>
    ''' Both arrays start as Nothing, so they must be assigned before code indexes them or reads
    ''' their Length.
    ''' </summary>
    Private _smsFields() As String
    Private _smsFieldList() As String
    ''' <summary>
    ''' Holds five process names in one comma-separated constant; splitting it on commas gives five
    ''' entries, and "Agency List" stays one entry with its inner space.
    ''' </summary>
    Private Const _PROCESSLIST As String = "Emails,Texts,Calls,Letters,Agency List"
    Private Const _LAST_FIELD As Int32 = 15

    Private _ctmInfoForm As frmCtmInfo

    Private _actionList As ActionList
    Private _util As MimetoUtils

    ''' <summary>
    ''' This is the standard designer container; it stays Nothing unless designer code creates it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers attach through Handles clauses; assigning a new control to
    ''' one of these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents TabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsCheckAll As DorleVo.DmsCheckBox
    Friend WithEvents DmsReportBookings As DorleVo.DmsReport
    Friend WithEvents DmsButtonExport As DorleVo.DmsButton
    Friend WithEvents btnfollow As DorleVo.DmsButton
    Friend WithEvents DmsButton6 As DorleVo.DmsButton
    Friend WithEvents DmsButton7 As DorleVo.DmsButton
    Friend WithEvents FleetTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents FleetReport As DorleVo.DmsReport
    Friend WithEvents FLdel As DorleVo.DmsButton
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabMain As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents TabReport As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents CRJob As DorleVo.DmsButton
    Friend WithEvents jobhistory As DorleVo.DmsButton
    Friend WithEvents addnote As DorleVo.DmsButton
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader26 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader27 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader28 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader29 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader30 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader31 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ilMenu As System.Windows.Forms.ImageList
    Friend WithEvents dmsTblData As DorleVo.DmsTable
    Friend WithEvents dmsBtnProcess As DorleVo.DmsButton
    Friend WithEvents ctxMenuItems As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' This untyped ArrayList is Nothing until it is created, so adding to it first needs an
    ''' instance.
    ''' </summary>
    Private _helperThreads As ArrayList

#End Region

End Class
