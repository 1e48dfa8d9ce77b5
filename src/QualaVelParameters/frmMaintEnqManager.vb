' Partial Windows Forms class for a maintenance screen, derived from the shared
' TalvoTia.frmDmsBase form. It declares the screen's controls: a tab control whose pages hold
' groups of check boxes, group boxes with labels, text boxes and a lookup, and two report controls
' each paired with add and delete buttons, plus several save buttons. It also keeps four integer
' fields for appraisal and selection numbers. The constructor builds the controls, and Dispose
' releases the component container before deferring to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMaintEnqManager
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets event handlers attach to them through Handles clauses,
    ''' and reassigning a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabEnqSource As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsCheckBox31 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox33 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox37 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox41 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox42 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox43 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox44 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox45 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox48 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox49 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox50 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox51 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox52 As DorleVo.DmsCheckBox
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsCheckBox14 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox16 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox28 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox30 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox34 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox35 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox36 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox38 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox40 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox53 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox54 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox55 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox56 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox57 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox58 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox59 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox61 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox62 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox63 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox64 As DorleVo.DmsCheckBox
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsCheckBox15 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox65 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox67 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox69 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox71 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox79 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox82 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox84 As DorleVo.DmsCheckBox
    ''' <summary>
    ''' Button types differ across this form: some are DorleVo.DmsButton, others are DevExpress
    ''' SimpleButton. Code that treats the buttons generically must allow for both types.
    ''' </summary>
    Friend WithEvents btnAppraisalConditionAdd As DorleVo.DmsButton
    Friend WithEvents BtnSaveCSI As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl4 As DorleVo.DmsGroupControl
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents txtFinCo As DorleVo.DmsLookup
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents btnDeleteBreakdown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddBreakdown As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Paired with btnAddBreakdown and btnDeleteBreakdown inside GroupControl3. rptWarrantyTypes is
    ''' paired with its own add and delete buttons in the same way.
    ''' </summary>
    Friend WithEvents rptBreakdownTypes As DorleVo.DmsReport
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents btnDeleteWarranty As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddWarranty As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rptWarrantyTypes As DorleVo.DmsReport
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents btnSaveClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl6 As DorleVo.DmsGroupControl
    Friend WithEvents DmsCheckBox12 As DorleVo.DmsCheckBox
    Friend WithEvents GroupControl5 As DorleVo.DmsGroupControl
    Friend WithEvents BtnSaveOtherFollowUpSettings As DorleVo.DmsButton

    ''' <summary>
    ''' Integer fields start at 0 until assigned, so 0 is the value seen before any appraisal
    ''' feature or condition number is stored.
    ''' </summary>
    Private _appraisalFeatureNo As Integer
    Private _appraisalConditionNo As Integer

    ''' <summary>
    ''' These two also start at 0. Code reading them cannot tell an unassigned value from a stored
    ''' 0.
    ''' </summary>
    Private _selectedWarranty As Integer
    Private _selectedBreakdown As Integer

    ''' <summary>
    ''' Every WithEvents control field is Nothing until InitializeComponent assigns it. Any code
    ''' that touches a control must therefore run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose, not during finalization, so managed
        ' components are released only then. The Nothing check covers a form whose container was
        ' never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether disposing is True or False, so the base form's cleanup happens on both
        ' paths. It comes after the local release.
        MyBase.Dispose(disposing)
    End Sub

End Class
