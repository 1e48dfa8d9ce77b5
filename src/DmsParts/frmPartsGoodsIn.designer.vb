Partial Class frmPartsGoodsIn
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents btnAddLine As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents btnFinished As DorleVo.DmsButton
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents txtDeliveryNote As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents txtSurcharge As DorleVo.DmsTextBox
    Friend WithEvents lblSurcharge As DorleVo.DmsLabel
    Friend WithEvents btnSupercede As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSelectOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TXTcOST As DorleVo.DmsTextBox
    Friend WithEvents lblFranchise As DorleVo.DmsLabel
    Friend WithEvents txtSupplier As DorleVo.DmsAccountList
    Friend WithEvents txtBinLocation As DorleVo.DmsTextBox
    Friend WithEvents lblBinLocation As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents btnRetrievePackNote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents btnAuthoriseTransfer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents grpGoodsInDocument As DorleVo.DmsGroupControl
    Friend WithEvents lblDropHint As DorleVo.DmsLabel
    Friend WithEvents lblSelectedFile As DorleVo.DmsLabel
    Friend WithEvents btnImportFile As DorleVo.DmsButton
    Friend WithEvents ttAiLicence As System.Windows.Forms.ToolTip
End Class
