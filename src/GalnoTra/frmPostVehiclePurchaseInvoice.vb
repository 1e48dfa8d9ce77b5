' Holds the declared state of a form derived from frmDmsBase: designer controls (tile items and a
' tile group, a navigation pane with two pages, tab pages with labels and text boxes, a lookup, a
' button and a table), a stock number and make, a component container, a vehicle DataSet with a
' DataView over it, and an InvoicePosted event. Every control field is declared WithEvents, so any
' handler written with a Handles clause for one of them is attached to whatever object that field
' currently holds. Assigning a new object to the field detaches the handler from the old object
' and attaches it to the new one.
Partial Public Class frmPostVehiclePurchaseInvoice
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Private, so only this class reads or sets it; it stays Nothing until assigned.
    ''' </summary>
    Private _StockNo As String
    Friend WithEvents TileItem1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem2 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup2 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents navSelectVehicle As DevExpress.XtraBars.Navigation.NavigationPane
    Friend WithEvents NavigationPage1 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents NavigationPage2 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents lblClosedDeal As DorleVo.DmsLabel
    Friend WithEvents btnLookup As DorleVo.DmsButton
    Friend WithEvents txtOptionDesc As DorleVo.DmsTextBox
    Friend WithEvents tblOptions As DorleVo.DmsTable
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBox
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox21 As DorleVo.DmsTextBox
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox22 As DorleVo.DmsTextBox
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents XtraTabPage8 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox23 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox24 As DorleVo.DmsTextBox
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents Label27 As DorleVo.DmsLabel
    Friend WithEvents XtraTabPage9 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox25 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox26 As DorleVo.DmsTextBox
    Friend WithEvents Label28 As DorleVo.DmsLabel
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox30 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel

    ''' <summary>
    ''' Public, unlike _StockNo, so code outside the form can read and overwrite it directly; it is
    ''' Nothing until set.
    ''' </summary>
    Public _Make As String

    ''' <summary>
    ''' Typed as IContainer, not a concrete class; it remains Nothing unless something creates a
    ''' container and assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Both start as Nothing; a DataView presents the rows of one DataTable, so any filter or sort
    ''' applied through it changes only what is seen, not what the table holds.
    ''' </summary>
    Private dsVehicle As DataSet
    Private dvVehicle As DataView

    ''' <summary>
    ''' RaiseEvent on this event does nothing when no handler is attached, so the class can raise it
    ''' without first checking for subscribers.
    ''' </summary>
    Public Event InvoicePosted As InvoicePostedEventHandler

End Class
