' Declares the controls of a designer-generated partial form built on TalvoTia.frmDmsBase, along
' with private fields that hold mileage, change cycle and warranty limits, and flags that track
' whether entries changed. Only declarations appear here.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmEnquiryRecommendationForm
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are declared WithEvents so that methods can attach to their events with Handles
    ''' clauses. Assigning a new instance to one of these fields moves those handlers to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents BtnClearAccessories As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl105 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnShowHideActual As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblServicePlan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtServicePlan As DorleVo.DmsXtraTextEdit
    Friend WithEvents lblActualServicePlan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtActualServicePlan As DorleVo.DmsXtraTextEdit
    Friend WithEvents btnChangeServicePlan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnChangeActualServicePlan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClearAccessoriesRec As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClearNonVatAccessoriesRec As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDepositDifference As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsXtraTextEdit25 As DorleVo.DmsXtraTextEdit
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsLookup4 As DorleVo.DmsLookup
    Friend WithEvents lblActFreeInsurance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsXtraTextEdit82 As DorleVo.DmsXtraTextEdit
    Friend WithEvents BtnResetActualDeposit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnResetActualPurchase As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnResetActualExtWarranty As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Annual mileage and change cycle are kept as strings, so any numeric use of them needs a
    ''' conversion that can fail on empty or non-numeric text.
    ''' </summary>
    Private _annualMileage As String
    Private _changeCycle As String
    ''' <summary>
    ''' Both integers start at zero, so an unset limit cannot be told apart from a limit of zero.
    ''' </summary>
    Private _maxExtWarrMonths As Integer
    Private _totMaxWarrVeh As Integer
    Private _isCustomWarrantyType As Boolean
    Private _isCustomExtWarrantyMonth As Boolean

    ' Validation ref variables
    Private _cashInputChanged As Boolean
    ''' <summary>
    ''' Each flag starts False and stays False until something sets it.
    ''' </summary>
    Private _breakDownCoverChanged As Boolean
    Private _cashBackToYouChanged As Boolean
    ''' <summary>
    ''' _pxValChanged and _pxSettlementChanged each pair with a stored original string, so the
    ''' current value can be compared with the one first seen.
    ''' </summary>
    Private _pxValChanged As Boolean
    Private _originalPxVal As String
    Private _pxSettlementChanged As Boolean
    Private _originalPxSettlement As String

End Class
