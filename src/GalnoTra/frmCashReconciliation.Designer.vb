<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashReconciliation
    Inherits TalvoTia.frmDmsBaseMdi

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tbBank As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbClose As System.Windows.Forms.ToolBarButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tbBank = New System.Windows.Forms.ToolBarButton
        Me.tbClose = New System.Windows.Forms.ToolBarButton
        Me.SuspendLayout()
        '
        'MenuItem1
        '
        Me.MenuItem1.OwnerDraw = True
        '
        'tbMenu
        '
        Me.tbMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.tbMenu.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbBank, Me.tbClose})
        Me.tbMenu.Name = "tbMenu"
        Me.tbMenu.Size = New System.Drawing.Size(904, 44)
        '
        'mnuExit
        '
        Me.mnuExit.OwnerDraw = True
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 526)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(904, 24)
        '
        'tbBank
        '
        Me.tbBank.Tag = "0"
        Me.tbBank.Text = "Bank Cash"
        '
        'tbClose
        '
        Me.tbClose.Tag = "99"
        Me.tbClose.Text = "Close"
        '
        'frmCashReconciliation
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(904, 550)

        Me.Name = "frmCashReconciliation"
        Me.Text = "Cash Reconciliation"
        Me.ResumeLayout(False)

    End Sub

End Class
