' Declares the designer side of a form derived from frmDmsBase: WithEvents fields for its labels,
' text boxes, lookup, tab pages, two HTML editors and toolstrip items, plus a few private fields.
' The constructor builds the controls through InitializeComponent, and Dispose releases the
' components container before handing off to the base form.
#Region " Imports "

Imports DorleVo

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports PrilaTec.PrilaTecObj
Imports DmsObjects
Imports JalriTo
Imports TalvoTia.WebUtils
Imports DmsManufacturerInterfaces
Imports System.Environment
Imports SpiceLogic.WinHTMLEditor
Imports SpiceLogic.WinHTMLEditor.WinForm
Imports Navigator.Core.Common
Imports EvlaTo.PrintUtilityForms
Imports Signable.Api
Imports GalnoTra
Imports GalnoTra.AccountsObj
Imports WinFormHtmlEditor
Imports DmsObjectsUtilities


#End Region

Partial Class frmEmailSetup
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a WithEvents field hooks up any Handles-clause handlers in this class, and
    ''' reassigning it unhooks them from the old control, so events only reach the form through
    ''' these fields.
    ''' </summary>
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents tblSubstitution As DorleVo.DmsTable
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents txtSms As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabEmailBooking As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSmsBooking As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabStandardMessages As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents txtStandardNotes As DorleVo.DmsTextBox
    Friend WithEvents tabEmailInvoice As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents EmailEditor As SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Fields As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents addfield As System.Windows.Forms.ToolStripButton
    Friend WithEvents insertimage As System.Windows.Forms.ToolStripButton
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtsmsRem As DorleVo.DmsTextBox
    Friend WithEvents EmailEditor2 As SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator

#Region " Properties & Variables "
    Private _ActiveBox As Integer = 1

    ''' <summary>
    ''' Declared As Object, so any use needs a cast or late binding to reach its members.
    ''' </summary>
    Private frmSalesSmsTemplateEditor As Object
    Dim rowNum As Integer


#End Region

    ''' <summary>
    ''' Any control field read before InitializeComponent has run in this constructor is still
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing, so it is checked first; when disposing is False
        ' it is left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases so the base form also releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
