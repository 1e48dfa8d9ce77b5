<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectAccount
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents btnOk As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList
        Me.btnOk = New DorleVo.DmsButton
        Me.btnCancel = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.Location = New System.Drawing.Point(12, 12)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "SelectAccount"
        Me.DmsAccountList1.Amc = 1
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.SalesLedger
        Me.DmsAccountList1.Size = New System.Drawing.Size(300, 24)
        Me.DmsAccountList1.TabIndex = 0
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(156, 48)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(237, 48)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'frmSelectAccount
        '
        Me.ClientSize = New System.Drawing.Size(324, 110)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmSelectAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Account"
        Me.ResumeLayout(False)

    End Sub

End Class
