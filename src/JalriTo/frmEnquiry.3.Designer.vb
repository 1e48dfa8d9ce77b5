Imports DmsObjects
Imports DmsObjects.DmsFilter
Imports TalvoTia
Imports TalvoTia.DmsFunctions
Imports DorleVo

Partial Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents Label38 As DmsLabel
    Friend WithEvents Label39 As DmsLabel
    Friend WithEvents Label40 As DmsLabel
    Friend WithEvents lblPaint As DmsLabel
    Friend WithEvents lblMech As DmsLabel
    Friend WithEvents lblInternal As DmsLabel
    Friend WithEvents dmsTxtReef As DmsTextBox
    Friend WithEvents lblReef As DmsLabel
    Friend WithEvents GroupBox3 As DmsGroupControl
    Friend WithEvents DmsTextBox20 As DmsTextBox
    Friend WithEvents DmsTextBox21 As DmsTextBox
    Friend WithEvents DmsTextBox22 As DmsTextBox
    Friend WithEvents lblTotRefurb As DmsLabel
    Friend WithEvents Label41 As DmsLabel
    Friend WithEvents DmsButton2 As DmsButton
    Friend WithEvents DmsTextBox23 As DmsTextBox
    Friend WithEvents cbMotability As DmsCheckBox
    Friend WithEvents lblBoatName As DmsLabel
    Friend WithEvents dmsTxtBoatName As DmsTextBox
    Friend WithEvents Label43 As DmsLabel
    Friend WithEvents DmsTextBox24 As DmsTextBox
    Friend WithEvents DmsTextBox25 As DmsTextBox
    Friend WithEvents Label44 As DmsLabel
    Friend WithEvents DmsButton3 As DmsButton
    Friend WithEvents DmsTextBox26 As DmsTextBox
    Friend WithEvents DmsGdpr1 As DmsGdpr
    Friend WithEvents GroupControl2 As DmsGroupControl
    Friend WithEvents GroupControl1 As DmsGroupControl
    Friend WithEvents btnRecordTestDrive As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSendEmail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupControl3 As DmsGroupControl
    Friend WithEvents DmsTextBox27 As DmsTextBox
    Friend WithEvents GroupControl4 As DmsGroupControl
    Friend WithEvents tabCallHistory As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnViewVehicle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DmsLookup2 As DmsLookup
    Friend WithEvents tbpFinance As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox42 As DmsTextBox
    Friend WithEvents DmsTextBox43 As DmsTextBox
    Friend WithEvents DmsTextBox44 As DmsTextBox
    Friend WithEvents DmsLabel16 As DmsLabel
    Friend WithEvents DmsLabel17 As DmsLabel
    Friend WithEvents DmsLabel18 As DmsLabel
    Friend WithEvents DmsTextBox37 As DmsTextBox
    Friend WithEvents DmsLabel11 As DmsLabel
    Friend WithEvents DmsTextBox39 As DmsTextBox
    Friend WithEvents DmsTextBox40 As DmsTextBox
    Friend WithEvents DmsTextBox41 As DmsTextBox
    Friend WithEvents DmsLabel13 As DmsLabel
    Friend WithEvents DmsLabel14 As DmsLabel
    Friend WithEvents DmsLabel15 As DmsLabel
    Friend WithEvents DmsTextBox30 As DmsTextBox
    Friend WithEvents DmsTextBox33 As DmsTextBox
    Friend WithEvents DmsLabel4 As DmsLabel
    Friend WithEvents DmsLabel7 As DmsLabel
    Friend WithEvents DmsTextBox34 As DmsTextBox
    Friend WithEvents DmsTextBox35 As DmsTextBox
    Friend WithEvents DmsTextBox36 As DmsTextBox
    Friend WithEvents DmsLabel8 As DmsLabel
    Friend WithEvents DmsLabel9 As DmsLabel
    Friend WithEvents DmsLabel10 As DmsLabel
    Friend WithEvents DmsTextBox31 As DmsTextBox
    Friend WithEvents DmsTextBox32 As DmsTextBox

End Class
