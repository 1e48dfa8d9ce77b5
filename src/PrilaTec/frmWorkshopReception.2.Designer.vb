Partial Class frmWorkshopReception
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents ToggleSwitch1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblWarnings As DorleVo.DmsLabel
End Class
