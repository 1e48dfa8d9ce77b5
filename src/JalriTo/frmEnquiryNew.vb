' Holds the state this form keeps between calls: child form references, a MotorviseAPI client,
' identifiers, Boolean flags and the EnquirySaved event that iEnquiry requires.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UserDesigner
Imports TalvoTia
Imports DorleVo
Imports MinoZa
Imports DmsManufacturerInterfaces

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase
    Implements iEnquiry

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to this button, and assigning a new instance moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents btnMot As DmsButton

    Private _vdat As VehicleIdentity
    Private _multiPXs As JalriToAdditionalPxCollection
    Private _custVehiclesGot As Boolean
    Private _openByOther As String
    Private _closeFromSave As Boolean
    Private _customerId As String
    Private _enquiryNo As String
    Private _manager As Boolean
    Private _readOnly As Boolean
    Private _cisLicenced As Boolean
    Private _recommendationFLicenced As Boolean
    Private _isNewEnquiry As Boolean

    Private _motorviseApi As MotorviseAPI

    Private _EnquiryHistory As List(Of EnquiryHistory)

    Dim frmBookDelivery As frmEnquiryBookDelivery

    ''' <summary>
    ''' Uses the interface's delegate type, so callers can subscribe through iEnquiry alone.
    ''' </summary>
    Public Event EnquirySaved As iEnquiry.EnquirySavedEventHandler Implements iEnquiry.EnquirySaved

    Private _StopImageProcessing As Boolean

    ''' <summary>
    ''' Class-level Dim declares a Private field.
    ''' </summary>
    Dim frmSalesProcessing As frmEnquirySalesProcessing
    Dim frmFinance As frmCodeweaver
    Dim autotraderForm As frmAutotraderValtionsPx

End Class
