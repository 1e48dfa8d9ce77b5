' Declares one part of a partial, designer-generated form class derived from TalvoTia.frmDmsBase,
' holding the fields for its labels, text boxes, lookups, buttons, check boxes, a tab page, ribbon
' groups and bar items, plus private fields for per-form state. Declaring the controls WithEvents
' lets Handles clauses anywhere in the class attach to them. Until assigned, the fields keep the
' language defaults: Nothing for objects, False for Booleans and 0 for Integers.
Imports System.Drawing.Printing
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraLayout.Customization.Tablet
Imports DevExpress.XtraTab
Imports DevExpress.XtraTab.ViewInfo
Imports DorleVo
Imports DmsKeeper
Imports DmsManufacturerInterfaces
Imports PrideRel
Imports Navigator.Core.Common
Imports Calendar
Imports PrilaTec.com.jangomail.api
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer

    Friend WithEvents DmsGroupControl6 As DmsGroupControl
    Friend WithEvents DmsGroupControl5 As DmsGroupControl
    Friend WithEvents ddlWorkType As DorleVo.DmsLookup
    Friend WithEvents lblWorkType As DorleVo.DmsLabel
    Friend WithEvents tabDocuments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblVINNo As DmsLabel
    Friend WithEvents txtVINNo As DmsTextBox
    Friend WithEvents txtCourtesyBookedDate As DmsTextBox
    Friend WithEvents txtCourtesyReturnTime As DmsTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents txtCourtesyBookedTime As DmsTextBox
    Friend WithEvents txtCourtesyReturnDate As DmsTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents BtnGoodsIn As DorleVo.DmsButton
    ''' <summary>
    ''' A DevExpress bar item raises ItemClick rather than Click, so its handlers use a different
    ''' signature from the DmsButton fields.
    ''' </summary>
    Friend WithEvents BtnGoodsInParts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintLoanCar As DmsButton
    Friend WithEvents Label11 As Label
    Friend WithEvents Timing As GroupBox
    Friend WithEvents BtnChangeAllInvoiceTo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DmsCheckBox11 As DorleVo.DmsCheckBox
    Friend WithEvents btnChangeVehicle As DmsButton
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAuthoriseAllVhc As DmsButton
    Friend WithEvents btnAuthoVhc As DmsButton
    ''' <summary>
    ''' A DevExpress CheckEdit rather than a DmsCheckBox, so its value comes from the Checked or
    ''' EditValue property.
    ''' </summary>
    Friend WithEvents chkKlarnaAllow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnAuthoriseVhc As DmsButton
    Friend WithEvents btnRefreshVhc As DmsButton
    Friend WithEvents TxtTotal As DmsLabel
    Friend WithEvents lblTotal As DmsLabel
    Friend WithEvents BtnRemoveTech As DmsButton
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FinanceLabel As Label

#Region "Declarations"

    ''' <summary>
    ''' Plain Private rather than WithEvents, so Handles clauses cannot bind to its events.
    ''' </summary>
    Private _fsaWeb As FSA_Web
    ''' <summary>
    ''' ReadOnly means it can only be assigned in its declaration or in a constructor of this class,
    ''' so it keeps one value for the life of each form instance.
    ''' </summary>
    Private ReadOnly _jobNo As String
    ''' <summary>
    ''' This JangoMail comes from JalriTo.jangomail_api. It is a different type from JangoMail2
    ''' below, which comes from com.jangomail.api under this namespace. Both fields name their
    ''' namespaces in full because the Imports also bring a JangoMail into scope.
    ''' </summary>
    Friend WithEvents JangoMail1 As JalriTo.jangomail_api.JangoMail

    ''' <summary>
    ''' Starts at 0 until assigned, so a stored 0 cannot be told apart from "nothing selected yet".
    ''' </summary>
    Private _selectedVhcItem As Integer
    ''' <summary>
    ''' Both this and the two Klarna flags below start as False.
    ''' </summary>
    Private _vhcEdited As Boolean
    Private _klarnaGlobalEnabled As Boolean
    Private _loadingKlarnaCheck As Boolean

#End Region
    ''' <summary>
    ''' Resolves to PrilaTec.com.jangomail.api.JangoMail, the same namespace as the Imports line.
    ''' It is not the same type as JangoMail1.
    ''' </summary>
    Friend WithEvents JangoMail2 As DorleVo.com.jangomail.api.JangoMail

    ''' <summary>
    ''' Typed as Object, so any value fits, but its members can only be used through a cast or late
    ''' binding.
    ''' </summary>
    Private cust As Object
    Private oldWanted As String
    ''' <summary>
    ''' Stays Nothing until a form instance is assigned.
    ''' </summary>
    Private frmDocument As DorleVo.DmsNewFileLibraryForm

End Class
