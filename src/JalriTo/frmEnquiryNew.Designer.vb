Partial Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnContact As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCloseLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnQuotation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewCustomer2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem


    Friend WithEvents TabControl2 As DorleVo.NavTabControl
    Friend WithEvents tabPx As DevExpress.XtraTab.XtraTabPage

    Friend WithEvents Label28 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents Label30 As DorleVo.DmsLabel
    Friend WithEvents txtCustomerPrice As DorleVo.DmsTextBox
    Friend WithEvents txtSiv As DorleVo.DmsTextBox
    Friend WithEvents txtRefurbCost As DorleVo.DmsTextBox
    Friend WithEvents Label32 As DorleVo.DmsLabel
    Friend WithEvents Label33 As DorleVo.DmsLabel
    Friend WithEvents Label34 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsModel1 As DorleVo.DmsModel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents tabVehicleRequired As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents btnDemandsandNeeds As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents txtSettlement As DorleVo.DmsTextBox
    Friend WithEvents txtUnderWritten As DorleVo.DmsTextBox
    Friend WithEvents btnPriceList As DorleVo.DmsButton
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents tabInformation As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents Label35 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label36 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents btnRecommandation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents LkpHpiCheck As DorleVo.DmsLookup
    Friend WithEvents LblHpiCheck As DorleVo.DmsLabel
    Friend WithEvents LkpVehicleType1 As DorleVo.DmsLookup
    Friend WithEvents LkpVehicleType2 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox38 As DorleVo.DmsTextBox
    Friend WithEvents RptCallHistory As DorleVo.DmsReport
    Friend WithEvents pnlPxQuick As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dmsBtnVehicleRequiredImages As DorleVo.DmsButton
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
End Class
