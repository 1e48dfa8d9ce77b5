Partial Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents DmsCheckBox60 As DorleVo.DmsCheckBox
    Friend WithEvents btnSalesAdminProfiles As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DmsLookup9 As DorleVo.DmsLookup
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRemoveTeamMember As DorleVo.DmsButton
    Friend WithEvents tblTeams As DorleVo.DmsTable
    Friend WithEvents btnAddTeamMember As DorleVo.DmsButton
    Friend WithEvents btnAddToTeam As DorleVo.DmsButton
    Friend WithEvents tblTeamMembers As DorleVo.DmsTable
    Friend WithEvents btnDeleteTeam As DorleVo.DmsButton
    Friend WithEvents lblTeamMembers As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCreateTeam As DorleVo.DmsButton
    Friend WithEvents btnRemoveFromTeam As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox63 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DiscountCheckBox As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox56 As DorleVo.DmsCheckBox
End Class
