Partial Class frmEmailSetup
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents ToolStripComboBox1 As ToolStripComboBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents tabEmailTemplates As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnAddEmailTemplate As DorleVo.DmsButton
    Friend WithEvents rptEmailTemplates As DorleVo.DmsReport
    Friend WithEvents tabEmailThankYou As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents EmailThankYouSubjectTextBox As DorleVo.DmsTextBox
    Friend WithEvents EmailThankYouSubject As DorleVo.DmsLabel
    Friend WithEvents EmailThankYouHTMLEditor As SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents ToolStripComboBox2 As ToolStripComboBox
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ToolStripButton4 As ToolStripButton
    Friend WithEvents SMSThankYou As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SMSThankYouTextBox As DorleVo.DmsTextBox
    Friend WithEvents SMSThankYouLabel As DorleVo.DmsLabel
    Friend WithEvents addDayBtn As DorleVo.DmsButton
    Friend WithEvents daysTxt As DorleVo.DmsTextBox
    Friend WithEvents daytimereport As DorleVo.DmsReport
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents smsTemplates As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SMSTimeCheck As DorleVo.DmsCheckBox
    Friend WithEvents SMSHours As NumericUpDown
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents tabEmailReminder As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbxDaysPrior As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents tbxTime As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents WinFormHtmlEditor1 As SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents ToolStripComboBox3 As ToolStripComboBox
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStripButton6 As ToolStripButton
    Friend WithEvents cbxEnabled As DorleVo.DmsCheckBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
End Class
