' Declares the fields of a Windows Forms user control that implements IDmsControl: DevExpress
' layout items and labels, DorleVo text boxes inside a DmsGroupControl, and three SimpleButton
' fields. Besides these designer fields, each instance keeps a read-only User, a logger and a
' CapVehicleIdentificationService that the class's members share.
Imports DorleVo
Imports DmsObjects
Imports Navigator.Core.Common.Logging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VehicleExtendedInformationControl
    Inherits System.Windows.Forms.UserControl
    Implements IDmsControl

    ''' <summary>
    ''' Typed as the IContainer interface, so any container implementation can be assigned to this
    ''' field.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and
    ''' assigning a new object to the field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents LayoutControlItem38 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleLabelItem39 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControlItem39 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupControl7 As DorleVo.DmsGroupControl
    Friend WithEvents LayoutControl7 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents DmsTextBox62 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox64 As DorleVo.DmsTextBox
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem62 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleLabelItem62 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents SimpleLabelItem63 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControlItem63 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DmsTextBox66 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox65 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox63 As DorleVo.DmsTextBox
    Friend WithEvents SimpleLabelItem64 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents SimpleLabelItem65 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents SimpleLabelItem66 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControlItem64 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem65 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem66 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DmsTextBox67 As DorleVo.DmsTextBox
    Friend WithEvents SimpleLabelItem67 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControlItem67 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Like every WithEvents field, each button field can be swapped at run time without re-adding
    ''' its Handles-based event wiring.
    ''' </summary>
    Friend WithEvents BtnBuildCapCode As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem68 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BtnBuildCapDataFromVrm As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem69 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BtnBuildCapCodeFromCapId As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem70 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' ReadOnly allows assignment only in a constructor or initializer, so the user stays fixed for
    ''' the control's whole life.
    ''' </summary>
    Private ReadOnly _dmsUser As User

    ''' <summary>
    ''' Dim at class level makes a Private field that, unlike _dmsUser, can be reassigned after
    ''' construction.
    ''' </summary>
    Dim _logger As ApplicationLogger
    ''' <summary>
    ''' Not ReadOnly, so the service instance can be set or replaced at any point after
    ''' construction.
    ''' </summary>
    Private _capService As CapVehicleIdentificationService

End Class
