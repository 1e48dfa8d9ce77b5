<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScanningForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picPage = New System.Windows.Forms.PictureBox
        Me.btnScan = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.txtComment = New System.Windows.Forms.TextBox
        Me.lblComment = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        CType(Me.picPage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picPage
        '
        Me.picPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picPage.Location = New System.Drawing.Point(12, 12)
        Me.picPage.Name = "picPage"
        Me.picPage.Size = New System.Drawing.Size(300, 420)
        Me.picPage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'btnScan
        '
        Me.btnScan.Location = New System.Drawing.Point(324, 12)
        Me.btnScan.Name = "btnScan"
        Me.btnScan.Size = New System.Drawing.Size(100, 30)
        Me.btnScan.Text = "Scan"
        '
        'lblComment
        '
        Me.lblComment.AutoSize = True
        Me.lblComment.Location = New System.Drawing.Point(324, 56)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Text = "Description"
        '
        'txtComment
        '
        Me.txtComment.Location = New System.Drawing.Point(324, 74)
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(180, 20)
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(324, 106)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 30)
        Me.btnSave.Text = "Save"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(324, 146)
        Me.lblStatus.Name = "lblStatus"
        '
        'ScanningForm
        '
        Me.ClientSize = New System.Drawing.Size(516, 444)
        Me.Controls.Add(Me.picPage)
        Me.Controls.Add(Me.btnScan)
        Me.Controls.Add(Me.lblComment)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblStatus)
        Me.Name = "ScanningForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scan Document"
        CType(Me.picPage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents picPage As System.Windows.Forms.PictureBox
    Friend WithEvents btnScan As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtComment As System.Windows.Forms.TextBox
    Friend WithEvents lblComment As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
End Class
