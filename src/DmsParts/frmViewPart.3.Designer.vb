Imports DorleVo

Partial Class frmViewPart
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents dmstxtProductTags As DorleVo.DmsTextBox
    Friend WithEvents dmstxtImageUrl As DorleVo.DmsTextBox
    Friend WithEvents DmsLkpProductStatus As DorleVo.DmsLookup
    Friend WithEvents DmsCheckBox10 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox52 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel27 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox51 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel26 As DorleVo.DmsLabel
    Friend WithEvents txtCategory As DorleVo.DmsLookup
    Friend WithEvents BtnClearDiscount As DmsButton
    Friend WithEvents BtnClearD As DmsButton
    Friend WithEvents btnExportAudit As DmsButton
End Class
