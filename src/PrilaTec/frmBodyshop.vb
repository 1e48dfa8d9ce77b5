' Defines part of a bodyshop form built on the shared DMS base form: designer-declared tab, label
' and text box controls, three line-selection indexes, a constructor and a Dispose override. The
' constructor builds the designer controls first and then loads the caller's job card into the
' form's dms record store under the key "JobCard". Dispose releases the designer component
' container before handing off to the base form.
Imports PrideRel
Imports DorleVo
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports Extensions.basFileUtilities
Imports Calendar.frmDiary
Imports Calendar
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Stimulsoft.Report
Imports WinFormHtmlEditor
Imports JalriTo
Imports GalnoTra
Imports TalvoTia.frmDmsBase
Imports EvlaTo
Imports MinoZa
Imports DmsObjects.basCreateWReplace
Imports DmsObjects.basNewJobNumber
Imports DmsObjects.frmParts
Imports DmsPurchaseOrder.frmPurchaseOrder
Imports Stimulsoft.Report.Styles
Imports DmsObjects
Imports System.Security.AccessControl

Partial Public Class frmBodyshop
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods elsewhere in the partial class attach to these controls
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox

    ''' <summary>
    ''' Starts at -1, while the parts and labour selection fields below keep the Integer default of
    ''' 0.
    ''' </summary>
    Private _SelecteAddlChargeLine As Integer = -1
    Private _SelectedPartsLine As Integer
    Private _SelectedLabourLine As Integer

    ''' <summary>
    ''' The passed DynamicArray is stored as the "JobCard" record rather than kept in a field of its
    ''' own.
    ''' </summary>
    Sub New(ByVal Jobcard As DynamicArray)

        ' This call is required by the designer.
        InitializeComponent()
        ' The JobCard record is created before the next line assigns the caller's array into it.
        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = Jobcard
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer adds no container-owned components, so this
        ' check avoids a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on both paths, whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub
End Class
