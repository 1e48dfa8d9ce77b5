' Declares fields for a designer-generated form that inherits TalvoTia.frmDmsBase, including
' DevExpress ribbon buttons and groups, DorleVo buttons and serial-number controls, a populating
' flag, a row index, and references to three other forms.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A class-level Dim is private, so this flag starts False.
    ''' </summary>
    Dim _isPopulating As Boolean

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls' events, and assigning a new object
    ''' to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents btnClosePurchase As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClosePreparation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCloseUtilities As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnUserDefined As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProvenenanceCheck As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnValuation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnChangeSalesperson As DorleVo.DmsButton
    Friend WithEvents LblSerial As DorleVo.DmsLabel
    Friend WithEvents TxtSerialNumber As DorleVo.DmsTextBox
    Friend WithEvents btnChangeSupplier As DorleVo.DmsButton
    Friend WithEvents btnViewPx As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Private through Dim, this stays Nothing until a form is assigned.
    ''' </summary>
    Dim frmBookDelivery As JalriTo.frmEnquiryBookDelivery
    ''' <summary>
    ''' A private Integer field that starts at zero.
    ''' </summary>
    Dim _currentNonMechRow As Integer
    Private frmAdvertising As frmViewVehicleStatusAdvertising
    Private frmReact As ReactForm
End Class
