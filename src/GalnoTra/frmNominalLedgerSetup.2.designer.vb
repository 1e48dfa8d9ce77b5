Partial Class frmNominalLedgerSetup
     Inherits TalvoTia.frmDmsBase

    Friend WithEvents tblPlCategories As DorleVo.DmsTable
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnImport As DorleVo.DmsButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BtnRemoveMake As DorleVo.DmsButton
    Friend WithEvents tabBankSetup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblBanks As DorleVo.DmsLabel
    Friend WithEvents rptBanks As DorleVo.DmsReport
    Friend WithEvents btnAddBank As DorleVo.DmsButton
    Friend WithEvents Label17 As DorleVo.DmsLabel
End Class
