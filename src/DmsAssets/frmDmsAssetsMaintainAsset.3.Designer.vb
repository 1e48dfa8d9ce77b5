Partial Class frmDmsAssetsMaintainAsset
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents DmsTextBox44 As DorleVo.DmsTextBox
    Friend WithEvents Label80 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox45 As DorleVo.DmsTextBox
    Friend WithEvents Label81 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox46 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox47 As DorleVo.DmsTextBox
    Friend WithEvents Label82 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox48 As DorleVo.DmsTextBox
    Friend WithEvents Label83 As DorleVo.DmsLabel
    Friend WithEvents txtFulleOwned As DorleVo.DmsCheckBox
    Friend WithEvents btnPurchase As DorleVo.DmsButton
    Friend WithEvents Label84 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox49 As DorleVo.DmsTextBox
    Friend WithEvents Label85 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox50 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox51 As DorleVo.DmsTextBox
    Friend WithEvents Label86 As DorleVo.DmsLabel
    Friend WithEvents Label87 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup4 As DorleVo.DmsLookup
    Friend WithEvents Label88 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup5 As DorleVo.DmsLookup
    Friend WithEvents btnInvoiceToFinanceCompany As DorleVo.DmsButton
    Friend WithEvents Label89 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox52 As DorleVo.DmsTextBox
    Friend WithEvents Label90 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox53 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox54 As DorleVo.DmsTextBox
    Friend WithEvents Label91 As DorleVo.DmsLabel
End Class
