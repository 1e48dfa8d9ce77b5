Partial Class frmBodyshop
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents btnRemoveParts As DorleVo.DmsButton
    Friend WithEvents DmsButtonRemove As DorleVo.DmsButton
    Friend WithEvents DmsTextBox31 As DorleVo.DmsTextBox

End Class
