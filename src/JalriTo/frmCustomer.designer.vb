Partial Class frmCustomer
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents txtSalesman As System.Windows.Forms.TextBox
    Friend WithEvents btnMakeMeSalesman As DorleVo.DmsButton
    Friend WithEvents btnSendSMS As DorleVo.DmsButton
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents btnReset As DorleVo.DmsButton
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents dcTPS1 As DorleVo.DmsLabel
    Friend WithEvents dcTPS2 As DorleVo.DmsLabel
    Friend WithEvents dcTPS3 As DorleVo.DmsLabel
    Friend WithEvents dcMPS As DorleVo.DmsLabel
    Friend WithEvents dcFPS As DorleVo.DmsLabel
    Friend WithEvents dcGoneAway As DorleVo.DmsLabel
    Friend WithEvents dcDeceased As DorleVo.DmsLabel
    Friend WithEvents btnSendEmail As DorleVo.DmsButton
    Public WithEvents lblMergeAlert As DorleVo.DmsLabel

End Class
