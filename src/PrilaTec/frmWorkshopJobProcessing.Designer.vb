Partial Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnChangeCustomer As DorleVo.DmsButton
    Friend WithEvents btnConfirmPreCheck As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DmsCheckBox9 As DorleVo.DmsCheckBox
    Friend WithEvents btnPrintTabletJobCard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label1 As Label
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents Label5 As Label
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents DmsJobList1 As DmsJobList
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox6 As DorleVo.DmsCheckBox
    Friend WithEvents DmsColRetAddress1 As DmsColRetAddress
    Friend WithEvents DmsColRetAddress2 As DmsColRetAddress
    Friend WithEvents DmsContactMethod1 As DmsContactMethod
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents DmsCheckBox7 As DorleVo.DmsCheckBox
    Friend WithEvents tblServHist As DmsServiceHistory
    Friend WithEvents DmsCheckBox8 As DorleVo.DmsCheckBox
    Friend WithEvents DmsJobList2 As DmsJobList
    Friend WithEvents DmsColRetAddress3 As DmsColRetAddress
    Friend WithEvents DmsColRetAddress5 As DmsColRetAddress
    Friend WithEvents DmsContactMethod2 As DmsContactMethod
    Friend WithEvents DmsTextBox23 As DorleVo.DmsTextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents tblServHist2 As DmsServiceHistory
    Friend WithEvents txtStatus As DorleVo.DmsTextBox
    Friend WithEvents txtStatusWip As DorleVo.DmsLookup
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAcceptJob As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClockTechnician As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAllocateParts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnJobComplete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCreateInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnViewVhc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReleaseJob As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
End Class
