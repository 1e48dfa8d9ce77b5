Partial Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents DmsTextBox44 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel16 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel17 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel18 As DorleVo.DmsLabel
    Friend WithEvents BtnCIS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnSubmitProposal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Label42 As DorleVo.DmsLabel
End Class
