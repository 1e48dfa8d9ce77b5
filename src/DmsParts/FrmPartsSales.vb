' Declares the ribbon items, tab pages, reports, labels and buttons of the parts sales form, plus
' private fields for order, quote, invoice, job and VHC state that last as long as the form
' instance. It also imports the Win32 GetLastInputInfo function.
Imports TalvoTia
Imports DorleVo
Imports PrilaTec

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls, and assigning a new object to a
    ''' field moves its handlers to that object.
    ''' </summary>
    Friend WithEvents BtnSaveAndClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BtnSelectVhcJob As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnCompleteVhcJob As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TpVhcDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RptVhcItems As DorleVo.DmsReport
    Friend WithEvents TpVhcs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RptVhcJobs As DorleVo.DmsReport
    Friend WithEvents LblTotVhcToBePriced As DorleVo.DmsLabel
    Friend WithEvents btnNewPart As DorleVo.DmsButton
    Friend WithEvents BtnUpdatePrice As DorleVo.DmsButton
    Friend WithEvents DmsGroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents TabServiceHistory As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptServiceHistory As DorleVo.DmsReport
    Friend WithEvents btnAddFreePartVHC As DorleVo.DmsButton
    Friend WithEvents btnCarpataPartVHC As DorleVo.DmsButton

    ''' <summary>
    ''' The structure is passed ByRef so Windows can fill it in; Win32 requires its size field to be
    ''' set first, and the call returns False on failure.
    ''' </summary>
    Private Declare Function GetLastInputInfo Lib "User32.dll" (ByRef lastInput As LASTINPUTINFO) As Boolean

    Dim _dv As DataView
    Dim _ds As DataSet

    Private _orderNo As String

    Private _qno As String
    Dim _row As Integer
    ''' <summary>
    ''' One As clause types every name in the list, so all three are String.
    ''' </summary>
    Dim _invoiceNo, _localOrderNo, _jobNo As String
    Dim _jl As DmsJobList


    Private _selectedVhcItemNumber As Integer

    Private _isVhcPartPricing As Boolean

    Dim _QuoteRef As String

    Dim _bookedOut As Boolean

    Dim _cardSucess As Boolean

    ''' <summary>
    ''' Both flags share the single As Boolean clause.
    ''' </summary>
    Dim _oldUnitToBeReturnedFromJob, _partCreditedFromJob As Boolean
    Dim _vhcJobNo As String
    Dim _jobline As String

    Dim _fromworkshop As String

End Class
