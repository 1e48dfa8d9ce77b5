Partial Class frmClockCard
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl

    Friend WithEvents BtnAddClocking1 As DorleVo.DmsButton
    Friend WithEvents BtnAddClocking2 As DorleVo.DmsButton
    Friend WithEvents BtnAddClocking7 As DorleVo.DmsButton
    Friend WithEvents BtnAddClocking6 As DorleVo.DmsButton
    Friend WithEvents BtnAddClocking5 As DorleVo.DmsButton
    Friend WithEvents BtnAddClocking4 As DorleVo.DmsButton
    Friend WithEvents BtnAddClocking3 As DorleVo.DmsButton
    Friend WithEvents lblSignedOff As DorleVo.DmsLabel
End Class
