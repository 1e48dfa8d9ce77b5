<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMarketingStreamSmsPreview
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents lblLength As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTo = New System.Windows.Forms.Label()
        Me.lblFrom = New System.Windows.Forms.Label()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.lblLength = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.lblTo.AutoSize = True
        Me.lblTo.Location = New System.Drawing.Point(12, 9)
        Me.lblTo.Name = "lblTo"
        Me.lblFrom.AutoSize = True
        Me.lblFrom.Location = New System.Drawing.Point(12, 28)
        Me.lblFrom.Name = "lblFrom"
        Me.txtMessage.Location = New System.Drawing.Point(12, 50)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessage.Size = New System.Drawing.Size(260, 200)
        Me.lblLength.AutoSize = True
        Me.lblLength.Location = New System.Drawing.Point(12, 258)
        Me.lblLength.Name = "lblLength"
        Me.btnClose.Location = New System.Drawing.Point(197, 280)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Text = "Close"
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(284, 317)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.lblLength)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmMarketingStreamSmsPreview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Text Message Preview"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
