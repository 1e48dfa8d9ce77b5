' Declares the designer-managed controls of a form built on frmDmsBase; WithEvents lets other
' partial code handle their events with Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNewHireAgreement
    Inherits TalvoTia.frmDmsBase

    'Required by the Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents txtStatus As DorleVo.DmsTextBox

End Class
