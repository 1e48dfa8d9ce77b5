' Declares one part of the partial frmEnquiry form, which derives from frmDmsBase and carries the
' DesignerGenerated attribute. It holds a set of DorleVo controls, private state for the customer
' and enquiry identifiers and several Boolean flags, and the EnquirySaved event exposed through
' iEnquiry.
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit
Imports TalvoTia
Imports TalvoTia.Props
Imports TalvoTia.Props.Report
Imports DorleVo
Imports MinoZa
Imports DmsManufacturerInterfaces
Imports DmsObjects
Imports DmsObjects.VehicleObj
Imports Stimulsoft.Report
Imports Navigator.Core.Common
Imports PrideRel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class handle these controls' events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents LkpRequiredWarranty As DorleVo.DmsLookup
    Friend WithEvents LblRequiredWarranty As DorleVo.DmsLabel
    Friend WithEvents btnCompliance As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox45 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel12 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox

#Region " Windows Form Designer generated code "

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

#End Region

    ''' <summary>
    ''' Implementing iEnquiry.EnquirySaved lets code that holds this form only as an iEnquiry
    ''' subscribe to the event.
    ''' </summary>
    Public Event EnquirySaved As iEnquiry.EnquirySavedEventHandler Implements iEnquiry.EnquirySaved

End Class
