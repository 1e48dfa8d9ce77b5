' Declares the controls of a toolkit form built on frmDmsBase: ribbon pages, groups and buttons,
' plus statistics and CRM tab pages holding date text boxes, labels, buttons and report controls.
' The constructor builds these controls through InitializeComponent and then shows or hides the
' KPI ribbon button depending on the user's staff number. Dispose releases the designer's
' component container before passing disposal on to the base form.
Imports DmsSalesOrder
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Mappings
Imports TalvoTia.frmDmsBase
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraCharts
Imports System.Drawing
Imports DevExpress.Utils.VisualEffects
Imports WinFormHtmlEditor.Htmlditor
Imports DorleVo.VehicleSelector
Imports DmsObjects
Imports DorleVo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSalesManagersToolkit
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call, not during finalization, and
        ' only if the designer actually created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base form's own cleanup happens even when there is no
        ' component container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers elsewhere in the partial class attach to these controls with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents btnSmsTemplates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bntViewSalesmanCalendar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tabStatistics As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptEnqStats2 As DorleVo.DmsReport
    Friend WithEvents rptEnqStats As DorleVo.DmsButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents tabCRM As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnCrmReport As DorleVo.DmsButton
    Friend WithEvents txtCrmDateTo As DorleVo.DmsTextBox
    Friend WithEvents txtCrmDateFrom As DorleVo.DmsTextBox
    Friend WithEvents lblDateTo As DorleVo.DmsLabel
    Friend WithEvents lblCrmDateFrom As DorleVo.DmsLabel
    Friend WithEvents ReportStyle As System.Windows.Forms.ComboBox
    Friend WithEvents rptEnquiryLog As DorleVo.DmsReport
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnForce24UpdateResults As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnsetupIncomingMail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribbonSetup As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents setupClose As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKpi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVehPriceAuditReport As DevExpress.XtraBars.BarButtonItem

    Private _currentdate As String = ""

    Private _allLoaded As Boolean = False
    Private _todaysLoaded As Boolean = False
    Friend WithEvents rptCrmStats As DorleVo.DmsReport
#Region "Form Code "
    ''' <summary>
    ''' InitializeComponent has to run first because it creates btnKpi; reading Visibility before
    ''' that would hit a null reference.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Staff number is compared as a string, so only exactly "1" shows the KPI button; any
        ' other value, such as "01" or empty, hides it.
        If dmsuser.StaffNo = "1" Then
            btnKpi.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            btnKpi.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If
    End Sub

    Private _vehicleReports As Object
#End Region
End Class
