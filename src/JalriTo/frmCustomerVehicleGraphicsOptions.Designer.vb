<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCustomerVehicleGraphicsOptions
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

    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbOptions As System.Windows.Forms.ListBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        pnlMain = New Panel()
        Panel1 = New Panel()
        lbOptions = New ListBox()
        pnlMain.SuspendLayout()
        Panel1.SuspendLayout()
        SuspendLayout()
        ' 
        ' pnlMain
        ' 
        pnlMain.BackColor = Color.DarkBlue
        pnlMain.Controls.Add(Panel1)
        pnlMain.Dock = DockStyle.Fill
        pnlMain.Location = New Point(0, 0)
        pnlMain.Name = "pnlMain"
        pnlMain.Size = New Size(344, 280)
        pnlMain.TabIndex = 0
        ' 
        ' Panel1
        ' 
        Panel1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Panel1.BackColor = Color.GhostWhite
        Panel1.Controls.Add(lbOptions)
        Panel1.Location = New Point(2, 2)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(340, 276)
        Panel1.TabIndex = 0
        ' 
        ' lbOptions
        ' 
        lbOptions.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lbOptions.BorderStyle = BorderStyle.None
        lbOptions.Location = New Point(2, 2)
        lbOptions.Name = "lbOptions"
        lbOptions.Size = New Size(336, 273)
        lbOptions.TabIndex = 0
        ' 
        ' frmCustomerVehicleGraphicsOptions
        ' 
        AutoScaleBaseSize = New Size(5, 13)
        ClientSize = New Size(344, 280)
        Controls.Add(pnlMain)
        FormBorderStyle = FormBorderStyle.None
        Name = "frmCustomerVehicleGraphicsOptions"
        StartPosition = FormStartPosition.Manual
        pnlMain.ResumeLayout(False)
        Panel1.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

End Class
