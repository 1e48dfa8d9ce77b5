<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFgaXmlViewer
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents txtXml As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtXml = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtXml
        '
        Me.txtXml.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtXml.Location = New System.Drawing.Point(0, 0)
        Me.txtXml.Multiline = True
        Me.txtXml.Name = "txtXml"
        Me.txtXml.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtXml.Size = New System.Drawing.Size(840, 530)
        Me.txtXml.TabIndex = 0
        Me.txtXml.Text = ""
        '
        'frmFgaXmlViewer
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(840, 530)
        Me.Controls.Add(Me.txtXml)
        Me.Name = "frmFgaXmlViewer"
        Me.Text = "FGAUK Post Lead XML View"
        Me.ResumeLayout(False)

    End Sub

End Class
