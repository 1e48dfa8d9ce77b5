Partial Class frmBranchSetup
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents txtRedirect As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel7 As DorleVo.DmsLabel
    Friend WithEvents GroupControl5 As DorleVo.DmsGroupControl
    Friend WithEvents GroupControl4 As DorleVo.DmsGroupControl
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbPageCollector As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents DmsCheckBox10 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox9 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox8 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox7 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox6 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox11 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox12 As DorleVo.DmsCheckBox
    Friend WithEvents QualaVelType1 As DorleVo.QualaVelType
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
End Class
