<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGeneralManagersToolkit
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnAuthoriseOrders As System.Windows.Forms.Button
    Friend WithEvents btnInvoiceReport As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnAuthoriseOrders = New System.Windows.Forms.Button()
        Me.btnInvoiceReport = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnAuthoriseOrders
        '
        Me.btnAuthoriseOrders.Location = New System.Drawing.Point(12, 12)
        Me.btnAuthoriseOrders.Name = "btnAuthoriseOrders"
        Me.btnAuthoriseOrders.Size = New System.Drawing.Size(260, 30)
        Me.btnAuthoriseOrders.TabIndex = 0
        Me.btnAuthoriseOrders.Text = "Orders Requiring Authorisation"
        '
        'btnInvoiceReport
        '
        Me.btnInvoiceReport.Location = New System.Drawing.Point(12, 48)
        Me.btnInvoiceReport.Name = "btnInvoiceReport"
        Me.btnInvoiceReport.Size = New System.Drawing.Size(260, 30)
        Me.btnInvoiceReport.TabIndex = 1
        Me.btnInvoiceReport.Text = "Aftersales Invoice Report"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(197, 92)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        '
        'frmGeneralManagersToolkit
        '
        Me.ClientSize = New System.Drawing.Size(284, 129)
        Me.Controls.Add(Me.btnAuthoriseOrders)
        Me.Controls.Add(Me.btnInvoiceReport)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmGeneralManagersToolkit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "General Managers Toolkit"
        Me.ResumeLayout(False)

    End Sub

End Class
