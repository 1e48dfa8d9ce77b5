Partial Class frmCustomerVehicle
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents DmsTextBox36 As DorleVo.DmsTextBox
    Friend WithEvents XtraScrollableControl12 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents Label40 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents Label39 As DorleVo.DmsLabel
    Friend WithEvents Label38 As DorleVo.DmsLabel
    Friend WithEvents btnUpdateMot As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
End Class
