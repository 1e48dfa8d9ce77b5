Partial Class frmCustomerVehicle
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents btnHpi As DorleVo.DmsButton
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents DmsModel1 As DorleVo.DmsModel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbPurchase As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbServiceFollowup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox22 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox23 As DorleVo.DmsTextBox
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox24 As DorleVo.DmsTextBox
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox25 As DorleVo.DmsTextBox
    Friend WithEvents Label27 As DorleVo.DmsLabel
    Friend WithEvents tbWarranty As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtReg As DorleVo.DmsTextBox
    Friend WithEvents Label37 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents tbPrivilege As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label42 As DorleVo.DmsLabel
    Friend WithEvents QualaVelType1 As DorleVo.QualaVelType
    Friend WithEvents btnClearLeasingCo As DorleVo.DmsButton
    Friend WithEvents DmsTextBox33 As DorleVo.DmsTextBox
    Friend WithEvents Label43 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox34 As DorleVo.DmsTextBox
    Friend WithEvents Label44 As DorleVo.DmsLabel
    Friend WithEvents tabOtherIds As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabFinanceNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents JalriToServiceHistory1 As JalriToServiceHistory
    Friend WithEvents tbHistory As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label46 As DorleVo.DmsLabel
    Friend WithEvents txtMileage As DorleVo.DmsTextBox
    Friend WithEvents Label47 As DorleVo.DmsLabel
    Friend WithEvents txtMileageDate As DorleVo.DmsTextBox
    Friend WithEvents btnEnterMileage As DorleVo.DmsButton
    Friend WithEvents tabServicePlan As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label48 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup4 As DorleVo.DmsLookup
    Friend WithEvents Label49 As DorleVo.DmsLabel
    Friend WithEvents Label50 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox37 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox38 As DorleVo.DmsTextBox
    Friend WithEvents Label51 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox39 As DorleVo.DmsTextBox
    Friend WithEvents Label52 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsTextBox45 As DorleVo.DmsTextBox
    Friend WithEvents Label59 As DorleVo.DmsLabel
    Friend WithEvents btnViewServicePlan As DorleVo.DmsButton
    Friend WithEvents tabDriver As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label64 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox50 As DorleVo.DmsTextBox
    Friend WithEvents Label65 As DorleVo.DmsLabel
    Friend WithEvents Label66 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox51 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox52 As DorleVo.DmsTextBox
End Class
