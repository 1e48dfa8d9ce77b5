Partial Class frmDmsTelephoneCalls
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents dmsChkResched As DorleVo.DmsCheckBox
    Friend WithEvents dmsChkRejected As DorleVo.DmsCheckBox
    Friend WithEvents dmsChkIncorrect As DorleVo.DmsCheckBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents pnlNavOuter As System.Windows.Forms.Panel
    Friend WithEvents pnlNavInner As System.Windows.Forms.Panel
    Friend WithEvents pnlStatus As System.Windows.Forms.Panel
    Friend WithEvents pnlCallHandler As System.Windows.Forms.Panel
    Friend WithEvents lblProfile As DorleVo.DmsLabel
    Friend WithEvents ilMenu As System.Windows.Forms.ImageList
    Friend WithEvents lblCustomerName As DorleVo.DmsLabel
    Friend WithEvents lblAddress As DorleVo.DmsLabel
    Friend WithEvents lblVeh As DorleVo.DmsLabel
    Friend WithEvents lblVrm As DorleVo.DmsLabel
    Friend WithEvents lblMileage As DorleVo.DmsLabel
    Friend WithEvents btnErrors As System.Windows.Forms.Button
    Friend WithEvents pnlAdditional As System.Windows.Forms.Panel
    Friend WithEvents pnlAdditionalTitle As System.Windows.Forms.Panel
    Friend WithEvents btnAdditionalClose As System.Windows.Forms.Button
    Friend WithEvents lblAdditionalTitle As DorleVo.DmsLabel
    Friend WithEvents dmsTblAdditional As DorleVo.DmsTable
    Friend WithEvents pnlTopLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlAdditionalFrame As System.Windows.Forms.Panel
    Friend WithEvents cmdChkComplete As DorleVo.DmsCheckBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents lblEmailAddress As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents lblFUType As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents lblMainTel As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents lblMobNo As DorleVo.DmsLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlFUType As System.Windows.Forms.Panel
    Friend WithEvents pnlTel As System.Windows.Forms.Panel
    Friend WithEvents pnlMob As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnRecFirst As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecPrevious As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnModifyCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCreateTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDeleteMailshot As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCustRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCustServHist As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportRostrvm As DevExpress.XtraBars.BarButtonItem
End Class
