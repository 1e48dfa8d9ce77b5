Partial Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox29 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox28 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents BtnCIS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnSubmitProposal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Label42 As DorleVo.DmsLabel
End Class
