Partial Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents tabAppraisal As DorleVo.NavTabControl
    Friend WithEvents tpDets As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pCustName As System.Windows.Forms.Panel
    Friend WithEvents lblCustName As DorleVo.DmsLabel
    Friend WithEvents pCustEmail As System.Windows.Forms.Panel
    Friend WithEvents lblCustEmail As DorleVo.DmsLabel
    Friend WithEvents pnlcust2 As System.Windows.Forms.Panel
    Friend WithEvents lblCustTel As DorleVo.DmsLabel
    Friend WithEvents pnlcust3 As System.Windows.Forms.Panel
    Friend WithEvents lblCustMob As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblBoatName As DorleVo.DmsLabel
    Friend WithEvents dmsTxtBoatName As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label71 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtVIN As DorleVo.DmsTextBox
    Friend WithEvents Label35 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtMileage As DorleVo.DmsTextBox
    Friend WithEvents Label33 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label30 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtTrim As DorleVo.DmsTextBox
    Friend WithEvents Label39 As DorleVo.DmsLabel
End Class
