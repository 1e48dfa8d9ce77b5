' Declares part of the appraisal form, which derives from frmDmsBase: its designer-created
' controls, including eight condition radio groups and a loading panel, and the private state it
' keeps. That state covers the appraisal, enquiry and customer numbers, vehicle identity data and
' valuation-related values.
Imports DorleVo
Imports MinoZa

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAppraisal
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These control fields are managed by the Windows Form Designer, so hand edits to them can be
    ''' overwritten when the designer regenerates the class.
    ''' </summary>
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents pnlLoading As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each of the eight radio groups is declared WithEvents, so its events can be handled through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents rdgEngine As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rdgTransmission As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rdgExhaust As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rdgBrakes As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rdgTyres As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rdgSuspension As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rdgElectrics As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rdgInterior As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents DmsNewFileLibrary1 As DorleVo.DmsNewFileLibrary
    Friend WithEvents LkpVehicleSecondaryType As DorleVo.DmsLookup
    Friend WithEvents LblVehicleSecondaryType As DorleVo.DmsLabel

#Region "Variables"
    ''' <summary>
    ''' This is a plain Boolean, so it starts as False for each new form instance.
    ''' </summary>
    Private _HasValuationChanged As Boolean
    Private _AppraisalNumber As String
    Private _EnquiryNumber As String
    Private _CustomerNumber As String
    Private _VehicleData As VehicleIdentity
    Private _BoatName As String
    Private _MultiPxData As String
    ''' <summary>
    ''' Monetary, date and mileage values are held as String, so any arithmetic or comparison on
    ''' them needs a conversion first.
    ''' </summary>
    Private _SIV As String
    Private _MotExp As String
    Private _Refurb As String
    Private _CustPrice As String
    Private _Mileage As String
    Private _VehColour As String
    Private _RegDate As String
    Private _UwNotes As String


    Private _vdat As VehicleIdentity
    ''' <summary>
    ''' Holds the form's namespace-qualified class name.
    ''' </summary>
    Private Const _CLSID = "JalriTo.frmAppraisal"
    ' ReSharper disable once NotAccessedField.Local

#End Region

    ''' <summary>
    ''' At class level Dim declares private fields, the same as Private.
    ''' </summary>
    Dim _x As Integer
    Dim _y As Integer
    Dim _img As Image
    Private _frmProvenance As frmDisplayProvenance

End Class
