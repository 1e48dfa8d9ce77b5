Partial Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private ReadOnly _components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents BtnAddPart As DorleVo.DmsButton
    Friend WithEvents RptInvoice As DorleVo.DmsReport
    Friend WithEvents TxtPartNo As DorleVo.DmsTextBox
    Friend WithEvents TxtDescription As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents TxtGoods As DorleVo.DmsLabel
    Friend WithEvents TxtVat As DorleVo.DmsLabel
    Friend WithEvents TxtTotal As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents BtnQty As DorleVo.DmsButton
    Friend WithEvents BtnOrder As DorleVo.DmsButton
    Friend WithEvents TxtSurcharge As DorleVo.DmsTextBox
    Friend WithEvents LblSurcharge As DorleVo.DmsLabel
    Friend WithEvents TxtPrice As DorleVo.DmsTextBox
    Friend WithEvents BtnSearch As DorleVo.DmsButton
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabInvoice As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabJobcard As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsJobList1 As PrilaTec.DmsJobList
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents TabPartsOnJob As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TablePartsOnJob As DorleVo.DmsTable
    Friend WithEvents TabVRM As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents BtnVrmLookup As DorleVo.DmsButton
    Friend WithEvents TxtVrmRegNo As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents DmsModel1 As DorleVo.DmsModel
    Friend WithEvents BtnRefresh As DorleVo.DmsButton
End Class
