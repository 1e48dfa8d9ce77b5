' Declares the controls, events and private state of a customer-vehicle form derived from
' frmDmsBase. WithEvents fields hold the form's buttons, labels, text boxes, lookups, a report and
' a panel. Two public events let listeners hear about a vehicle ID change or a close-customer
' request. Control arrays and fields for the customer, registration and MOT check back the form's
' logic.
Imports DevExpress.Data.PivotGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports TalvoTia
Imports DorleVo
Imports MinoZa
Imports PrideRel
Imports DmsManufacturerInterfaces
Imports EvlaTo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCustomerVehicle
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer

    Friend WithEvents pnlServiceHistory As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' Declared WithEvents, so any Handles clause on these fields stays attached when a different
    ''' control is assigned to the field.
    ''' </summary>
    Friend WithEvents VehicleHistoryReport As DorleVo.DmsReport
    Friend WithEvents DmsLookup7 As DorleVo.DmsLookup
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents clearVehicleCategoryBtn As DorleVo.DmsButton
    Friend WithEvents btnEmail As DorleVo.DmsButton
    Friend WithEvents btnSms As DorleVo.DmsButton
    Friend WithEvents DmsTextBox49 As DorleVo.DmsTextBox
    Friend WithEvents Label63 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox48 As DorleVo.DmsTextBox
    Friend WithEvents Label62 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox47 As DorleVo.DmsTextBox
    Friend WithEvents Label61 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox46 As DorleVo.DmsTextBox
    Friend WithEvents Label60 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents lblScrapped As DorleVo.DmsLabel
    Friend WithEvents lblStolen As DorleVo.DmsLabel
    Friend WithEvents lblKeeperChange As DorleVo.DmsLabel
    Friend WithEvents BtnSaveStandalone As DorleVo.DmsButton
    Friend WithEvents BtnCancelStandalone As DorleVo.DmsButton

#Region "Control Defs"
    ''' <summary>
    ''' Listeners must match the VehicleIdChangedEventHandler and CloseCustomerEventHandler delegate
    ''' signatures to subscribe.
    ''' </summary>
    Public Event VehicleIdChanged As VehicleIdChangedEventHandler
    Public Event CloseCustomer As CloseCustomerEventHandler

    ''' <summary>
    ''' These arrays are Nothing until assigned, so looping over them before that throws a
    ''' NullReferenceException.
    ''' </summary>
    Private _labels() As DmsLabel
    Private _textBox() As DmsTextBox
    Private _checkBox() As DmsCheckBox
    Private _lookup() As DmsLookup
#End Region

#Region "Declarations"

    ''' <summary>
    ''' ReadOnly, so the reference can only be set in this declaration or in a constructor.
    ''' </summary>
    Private ReadOnly _motCheckService As MotCheck
    Private _serviceHistory As JalriToServiceHistory
    Private _regNumN As String

    Private _customerId As String


    Private _cancel As Boolean

    Private _lastRegChecked As String


    ''' <summary>
    ''' Indicates if the current customer is just being being added (i.e vehicle CRUD is completely disabled)
    ''' </summary>
    Private _isNewCustomer As Boolean

#End Region

#Region "Properties"

#End Region

End Class
