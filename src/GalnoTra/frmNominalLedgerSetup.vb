' Declares the controls of a tabbed setup form derived from frmDmsBase: a tab control with four
' pages holding labels, buttons, reports, tables and a lookup. The constructor calls
' InitializeComponent, and Dispose frees the components container only on explicit disposal, then
' hands over to the base class.
Partial Public Class frmNominalLedgerSetup
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to these controls with Handles clauses.
    ''' </summary>
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnSaveBackPosting As DorleVo.DmsButton
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptNominalCodes As DorleVo.DmsReport
    Friend WithEvents btnCreateNomCode As DorleVo.DmsButton
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptShortcuts As DorleVo.DmsReport
    Friend WithEvents btnCreate As DorleVo.DmsButton
    Friend WithEvents tabNominalReporting As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents tblNominalReportDisplayColumns As DorleVo.DmsTable
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtTbReportStyle As DorleVo.DmsLookup
    Friend WithEvents btnTbSave As DorleVo.DmsButton
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents tblTBSortedColumns As DorleVo.DmsTable

    Dim _selectedMake As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from finalization, so managed components are
        ' left alone; components may also be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is disposed on both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
