Partial Class frmPostPurchaseInvoice
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents chkSelfBilling As System.Windows.Forms.CheckBox
    Friend WithEvents btnReprice As DorleVo.DmsButton
    Friend WithEvents lblMargin As DorleVo.DmsLabel
    Friend WithEvents txtNargin As DorleVo.DmsLookup
    Friend WithEvents btnStockPlan As DorleVo.DmsButton
    Friend WithEvents Label34 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents txtPaymentDueDate As DorleVo.DmsTextBox
    Friend WithEvents lblPaymentDueDate As DorleVo.DmsLabel
    Friend WithEvents btnLookup As DorleVo.DmsButton
End Class
