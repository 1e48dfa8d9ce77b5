Partial Class frmDmsTelephoneCalls
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents btnClear As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBookAppt As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnItmDocMail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecLast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCustEmail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCustSms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pageIcontact As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents dmsChkNoAnswer As DorleVo.DmsCheckBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents btnCancelAppt As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblNextSvc As DorleVo.DmsLabel
    Friend WithEvents lblNextMot As DorleVo.DmsLabel
    Friend WithEvents btnSummary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPreviousContact As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtHidden As System.Windows.Forms.TextBox

End Class
