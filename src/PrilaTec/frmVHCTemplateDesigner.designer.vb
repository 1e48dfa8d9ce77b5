<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmVHCTemplateDesigner
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTemplateId As DorleVo.DmsLabel
    Friend WithEvents lblTemplateDescription As DorleVo.DmsLabel
    Friend WithEvents txtTemplateDescription As DorleVo.DmsTextBox
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnLoad As DorleVo.DmsButton
    Friend WithEvents btnNew As DorleVo.DmsButton
    Friend WithEvents gbGroups As DorleVo.DmsGroupControl
    Friend WithEvents DmsGroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents lblGroupName As DorleVo.DmsLabel
    Friend WithEvents txtGroupName As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tcGroups As DevExpress.XtraEditors.TileControl
    Friend WithEvents btnDeleteGroup As DorleVo.DmsButton
    Friend WithEvents btnNewGroup As DorleVo.DmsButton
    Friend WithEvents tcItems As DevExpress.XtraEditors.TileControl
    Friend WithEvents gbItemDetails As System.Windows.Forms.GroupBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents btnNewItem As DorleVo.DmsButton
    Friend WithEvents txtItemRef As DorleVo.DmsTextBox
    Friend WithEvents lblItemRef As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents txtItemDescription As DorleVo.DmsTextBox
    Friend WithEvents cbTyreItem As DorleVo.DmsCheckBox
    Friend WithEvents lblItemDescription As DorleVo.DmsLabel
    Friend WithEvents lblComments As DorleVo.DmsLabel
    Friend WithEvents tblComments As DorleVo.DmsTable
    Friend WithEvents btnRemoveComment As DorleVo.DmsButton
    Friend WithEvents btnAddComment As DorleVo.DmsButton
    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents btnTyreSettings As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents DummyGroup As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup2 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents DummyItem As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents ddlTemplateId As DorleVo.DmsLookup
    Friend WithEvents btnRename As DorleVo.DmsButton
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents btnDeleteTemplate As DorleVo.DmsButton
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents txtTemplateId As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents btnImportVHC As DorleVo.DmsButton
    Friend WithEvents btnDuplicateVHC As DorleVo.DmsButton
    Friend WithEvents txtImageUrl As DorleVo.DmsTextBox
    Friend WithEvents btnUpload As System.Windows.Forms.Button
    Friend WithEvents lblImage As DorleVo.DmsLabel
    Friend WithEvents cbWalkroundVideo As DorleVo.DmsCheckBox
    Friend WithEvents btnWalkaroundSettings As DorleVo.DmsButton

End Class
