' Declares the fields of a designer-generated partial form class that inherits
' TalvoTia.frmDmsBase. These are the designer's WithEvents controls (radio buttons, check boxes,
' labels, text boxes, a lookup, buttons and a tab page), followed by private vehicle, HPI and
' web-service settings state and a set of public string fields.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports JalriTo
Imports DorleVo
Imports DmsObjects
Imports MinoZa
Imports PrideRel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler bound to one with a Handles clause
    ''' is moved to the new control whenever the field is reassigned, and is detached if the field
    ''' is set to Nothing.
    ''' </summary>
    Friend WithEvents rbTransGood As System.Windows.Forms.RadioButton
    Friend WithEvents rbTransEx As System.Windows.Forms.RadioButton
    Friend WithEvents Label49 As DorleVo.DmsLabel
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents pnlCondEng As System.Windows.Forms.Panel
    Friend WithEvents rbEngCondBad As System.Windows.Forms.RadioButton
    Friend WithEvents rbEngCondPoor As System.Windows.Forms.RadioButton
    Friend WithEvents rbEngCondAvg As System.Windows.Forms.RadioButton
    Friend WithEvents rbEngConGood As System.Windows.Forms.RadioButton
    Friend WithEvents rbEngConExc As System.Windows.Forms.RadioButton
    Friend WithEvents Label27 As DorleVo.DmsLabel
    Friend WithEvents gbChecklist As System.Windows.Forms.GroupBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox19 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox18 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox16 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox15 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox14 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox13 As DorleVo.DmsCheckBox
    Friend WithEvents gbReadings As System.Windows.Forms.GroupBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label68 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label60 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtOsr As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtOsf As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtNsr As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtNsf As DorleVo.DmsTextBox
    Friend WithEvents Label64 As DorleVo.DmsLabel
    Friend WithEvents Label63 As DorleVo.DmsLabel
    Friend WithEvents Label62 As DorleVo.DmsLabel
    Friend WithEvents Label61 As DorleVo.DmsLabel
    Friend WithEvents Label65 As DorleVo.DmsLabel
    Friend WithEvents tabProvenance As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dmsLuAppraisalStaffName As DorleVo.DmsLookup
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtAppraisalDate As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtAppraisalRef As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents btnProv As DorleVo.DmsButton
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents DmsModel As DorleVo.DmsModel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DmsNewFileLibrary1 As DorleVo.DmsNewFileLibrary

    ''' <summary>
    ''' As a public field with no property wrapper, this can be read or replaced by any caller at
    ''' any time, and nothing runs when it changes.
    ''' </summary>
    Public VehicleData As VehicleIdentity

    Private _hpi As Hpi
    Private _VrmChkSettings As QualaVelWebServiceSettings

    Private _vdat As VehicleIdentity

    Public MultiPxData As String

    ''' <summary>
    ''' A Const is fixed at compile time, so this text cannot be changed at run time or per
    ''' instance.
    ''' </summary>
    Private Const _CLSID As String = "JalriTo.frmAppraisal"

    Private _CustomerId As String

    Dim frmProvenance As frmDisplayProvenance

    ''' <summary>
    ''' Dim at class level declares a Private field, so these three start as 0, 0 and Nothing until
    ''' assigned.
    ''' </summary>
    Dim _x As Integer
    Dim _y As Integer
    Dim _img As Image

    ''' <summary>
    ''' Unassigned public strings are Nothing, not empty; in VB, Nothing = "" is True, but calling
    ''' .Length or .Trim on one throws a NullReferenceException.
    ''' </summary>
    Public SIV As String

    Public MotExp As String
    Public Refurb As String

    ''' <summary>
    ''' Price and mileage are kept as text, so any arithmetic must parse them first, and plain field
    ''' assignment accepts any string without checking it.
    ''' </summary>
    Public CustPrice As String
    Public Mileage As String
    Public VehColour As String
    Public RegDate As String

    Public uwNotes As String



End Class
