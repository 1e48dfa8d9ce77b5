Partial Class frmSetup
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel19 As DorleVo.DmsLabel
    Friend WithEvents EmailTempl As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents EmailEditor As SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents Fields As ToolStripComboBox
    Friend WithEvents addfield As ToolStripButton
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents tabDocMail As DevExpress.XtraTab.XtraTabPage
End Class
