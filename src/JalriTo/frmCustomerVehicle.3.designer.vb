Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DorleVo
Imports DorleVo.CommandButtonGroup
Imports DorleVo.DmsTabControl
Imports DorleVo.ToggleSwitchControl
Imports DmsObjects
Imports Plugins.Tool.Interface
Imports DevExpress.XtraScheduler

Partial Class frmCustomerVehicle
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents XtraScrollableControl7 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents DmsTextBox71 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox70 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox69 As DorleVo.DmsTextBox
    Friend WithEvents Label89 As DorleVo.DmsLabel
    Friend WithEvents Label88 As DorleVo.DmsLabel
    Friend WithEvents Label87 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox32 As DorleVo.DmsTextBox
    Friend WithEvents Label36 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox31 As DorleVo.DmsTextBox
    Friend WithEvents Label35 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox30 As DorleVo.DmsTextBox
    Friend WithEvents Label34 As DorleVo.DmsLabel
    Friend WithEvents Label33 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox29 As DorleVo.DmsTextBox
    Friend WithEvents Label32 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox28 As DorleVo.DmsTextBox
    Friend WithEvents Label31 As DorleVo.DmsLabel
    Friend WithEvents Label30 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox27 As DorleVo.DmsTextBox
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox26 As DorleVo.DmsTextBox
    Friend WithEvents label28 As DorleVo.DmsLabel
    Friend WithEvents XtraScrollableControl8 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents pnlFin As Panel
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents Label57 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox44 As DorleVo.DmsTextBox
    Friend WithEvents Label58 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtFinExp As DorleVo.DmsTextBox
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents Label53 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox40 As DorleVo.DmsTextBox
    Friend WithEvents Label56 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox43 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox41 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox42 As DorleVo.DmsTextBox
    Friend WithEvents Label54 As DorleVo.DmsLabel
    Friend WithEvents Label55 As DorleVo.DmsLabel
    Friend WithEvents pnlMain As Panel
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBox
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox21 As DorleVo.DmsTextBox
    Friend WithEvents XtraScrollableControl9 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents XtraScrollableControl10 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents DmsTextBox35 As DorleVo.DmsTextBox
    Friend WithEvents Label45 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents XtraScrollableControl11 As DevExpress.XtraEditors.XtraScrollableControl
End Class
