' Designer-side part of a form derived from TalvoTia.frmDmsBase, declaring a tab control with an
' SMS tab page and its controls, plus three form-level fields whose use lies in other parts of the
' partial class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBranchSetup
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer

    Friend WithEvents tabctrlMAC As DorleVo.NavTabControl
    ''' <summary>
    ''' WithEvents lets handlers in any part of this partial class bind to these controls through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents tabMACSms As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsLabel18 As DorleVo.DmsLabel
    Friend WithEvents AppointmentLabelEdit1 As DevExpress.XtraScheduler.UI.AppointmentLabelEdit
    Friend WithEvents txtMacSms As DorleVo.DmsTextBox
    Friend WithEvents tblSmsFields As DorleVo.DmsTable
    Friend WithEvents DmsTextBox32 As DorleVo.DmsTextBox
    Friend WithEvents btnSaveMacSms As DorleVo.DmsButton

    Dim frmAddOperation As Object

    Dim selectedRow As Integer

    Private _dvSalesCategories As DataView

End Class
