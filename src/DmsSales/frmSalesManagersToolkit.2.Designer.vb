Imports DevExpress.XtraBars.Ribbon
Partial Class frmSalesManagersToolkit
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents chkCurrentOnly As System.Windows.Forms.CheckBox
    Friend WithEvents btnTestDriveLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEmailTemplates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As RibbonPageGroup
    Friend WithEvents RibbonPageGroup9 As RibbonPageGroup
End Class
