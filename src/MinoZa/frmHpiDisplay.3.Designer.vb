Partial Class frmHpiDisplay
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents DmsTextBox45 As DorleVo.DmsTextBox
    Friend WithEvents Label88 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox46 As DorleVo.DmsTextBox
    Friend WithEvents Label89 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox47 As DorleVo.DmsTextBox
    Friend WithEvents Label90 As DorleVo.DmsLabel
End Class
