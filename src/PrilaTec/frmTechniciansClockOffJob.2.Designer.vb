Partial Class frmTechniciansClockOffJob
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents lblOSF4 As DorleVo.DmsLabel
    Friend WithEvents lblOSF3 As DorleVo.DmsLabel
    Friend WithEvents lblOSF2 As DorleVo.DmsLabel
    Friend WithEvents lblOSF1 As DorleVo.DmsLabel
    Friend WithEvents lblOSF0 As DorleVo.DmsLabel
    Friend WithEvents lblNSF8 As DorleVo.DmsLabel
    Friend WithEvents lblNSF7 As DorleVo.DmsLabel
    Friend WithEvents lblNSF6 As DorleVo.DmsLabel
    Friend WithEvents lblNSF5 As DorleVo.DmsLabel
    Friend WithEvents lblNSF4 As DorleVo.DmsLabel
    Friend WithEvents lblNSF3 As DorleVo.DmsLabel
    Friend WithEvents lblNSF2 As DorleVo.DmsLabel
    Friend WithEvents lblNSF1 As DorleVo.DmsLabel
    Friend WithEvents lblNsf0 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents btnTyreNext As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTouchPad1 As DorleVo.DmsTouchPad
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents lblStatus5 As DorleVo.DmsLabel
    Friend WithEvents lblStatus4 As DorleVo.DmsLabel
    Friend WithEvents lblStatus3 As DorleVo.DmsLabel
    Friend WithEvents lblStatus2 As DorleVo.DmsLabel
    Friend WithEvents lblStatus1 As DorleVo.DmsLabel
    Friend WithEvents DmsJobList1 As DmsJobList
    Friend WithEvents txtNp5 As DorleVo.DmsLabel
    Friend WithEvents txtNp4 As DorleVo.DmsLabel
    Friend WithEvents txtNp3 As DorleVo.DmsLabel
    Friend WithEvents txtNp2 As DorleVo.DmsLabel
    Friend WithEvents txtNp1 As DorleVo.DmsLabel
    Friend WithEvents txtNp10 As DorleVo.DmsLabel
    Friend WithEvents txtNp9 As DorleVo.DmsLabel
    Friend WithEvents txtNp8 As DorleVo.DmsLabel
    Friend WithEvents txtNp7 As DorleVo.DmsLabel
    Friend WithEvents txtNp6 As DorleVo.DmsLabel
    Friend WithEvents DmsJobList2 As DmsJobList
    Friend WithEvents btnSwitchJobs As DorleVo.DmsButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
