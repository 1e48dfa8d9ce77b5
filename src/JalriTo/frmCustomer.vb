' Declares the designer-managed part of a customer form: one field per control plus the disposal
' of the form's component container. Each control is declared WithEvents, so handler methods
' elsewhere in the partial class can attach to it through Handles clauses. A small private region
' holds per-form string state alongside the controls. The class inherits the shared form base from
' TalvoTia, and the many Imports give the rest of the partial class access to those namespaces.
Imports TalvoTia
Imports DmsObjects
Imports JalriTo.frmCustomer.CustomerFieldsCollection
Imports DorleVo.Data
Imports PrideRel
Imports DorleVo
Imports EvlaTo
Imports NodaTime
Imports DevExpress.XtraSplashScreen
Imports DmsManufacturerInterfaces.HPI
Imports DorleVo.Common
Imports Navigator.Plugins.Finance
Imports Extensions

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCustomer
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call (disposing True) releases the container, not finalization,
        ' because managed objects may already be gone during finalization; the Nothing check
        ' covers a form that never created any components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is always called last, so the inherited form frees its own resources even
        ' when there was no container to dispose.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields moves every Handles-bound
    ''' handler to the new instance.
    ''' </summary>
    Friend WithEvents Label41 As DmsLabel
    Friend WithEvents DmsTextBox23 As DmsTextBox
    Friend WithEvents btnSendSecondaryEmail As DmsButton
    Friend WithEvents btnSendSecondarySMS As DmsButton
    Friend WithEvents DmsTextBox15 As DmsTextBox
    Friend WithEvents Label14 As DmsLabel
    Friend WithEvents DmsLabel1 As DmsLabel
    Friend WithEvents DmsGdpr1 As DmsGdpr
    Friend WithEvents btnCallTelephone As DmsButton
    Friend WithEvents Label1 As DmsLabel
    Friend WithEvents Label2 As DmsLabel
    Friend WithEvents Label3 As DmsLabel
    Friend WithEvents DmsTextBox3 As DmsTextBox
    Friend WithEvents DmsTextBox1 As DmsTextBox
    Friend WithEvents DmsTextBox2 As DmsTextBox
    Friend WithEvents DmsTextBox4 As DmsTextBox
    Friend WithEvents Label4 As DmsLabel
    Friend WithEvents Label6 As DmsLabel
    Friend WithEvents Label7 As DmsLabel
    Friend WithEvents Label8 As DmsLabel
    Friend WithEvents Label9 As DmsLabel
    Friend WithEvents Label10 As DmsLabel
    Friend WithEvents Label11 As DmsLabel
    Friend WithEvents DmsTextBox5 As DmsTextBox
    Friend WithEvents DmsTextBox6 As DmsTextBox
    Friend WithEvents DmsTextBox7 As DmsTextBox
    Friend WithEvents DmsTextBox8 As DmsTextBox
    Friend WithEvents DmsTextBox9 As DmsTextBox
    Friend WithEvents DmsTextBox10 As DmsTextBox
    Friend WithEvents DmsTextBox11 As DmsTextBox
    Friend WithEvents DmsTextBox12 As DmsTextBox
    Friend WithEvents DmsTextBox13 As DmsTextBox
    Friend WithEvents DmsLookup1 As DmsLookup
    Friend WithEvents NoteTextBox As DmsTextBox
    Friend WithEvents DmsLabel2 As DmsLabel
    ''' <summary>
    ''' This is a standard Windows Forms Panel, not one of the Dms control types used by the other
    ''' fields.
    ''' </summary>
    Friend WithEvents StellantisPanel As Panel
    Friend WithEvents DmsCheckBox4 As DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DmsCheckBox
    Friend WithEvents DmsCheckBox1 As DmsCheckBox
    Friend WithEvents DDCCheckBox1 As DmsCheckBox
    Friend WithEvents DmsLabel5 As DmsLabel
    Friend WithEvents DmsLabel4 As DmsLabel
    Friend WithEvents DmsLabel3 As DmsLabel
    Friend WithEvents ddcLabel1 As DmsLabel
    Friend WithEvents DmsLabel7 As DmsLabel
    Friend WithEvents DmsLabel6 As DmsLabel
    Friend WithEvents DmsTextBox17 As DmsTextBox
    Friend WithEvents DmsTextBox16 As DmsTextBox
    Friend WithEvents DmsLabel8 As DmsLabel
    Friend WithEvents DmsTextBox18 As DmsTextBox
    Friend WithEvents btnCallWorkNo As DmsButton
    Friend WithEvents btnCallMobile As DmsButton
    Friend WithEvents btnCallSecondaryMobile As DmsButton

#Region "Private Variables"
    Private _postCode As String      ' The postcode as typed by the user
    ''' <summary>
    ''' Being plain String fields, these stay Nothing until some code assigns them.
    ''' </summary>
    Private _originalSurname As String
    Private _CisId As String
#End Region

End Class
