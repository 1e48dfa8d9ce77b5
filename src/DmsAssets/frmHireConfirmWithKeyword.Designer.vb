<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHireConfirmWithKeyword
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblAuth As DorleVo.DmsLabel
    Friend WithEvents txtAuth As DorleVo.DmsTextBox
    Friend WithEvents btnConfirm As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHireConfirmWithKeyword))
        Me.lblAuth = New DorleVo.DmsLabel
        Me.txtAuth = New DorleVo.DmsTextBox
        Me.btnConfirm = New DorleVo.DmsButton
        Me.lblMessage = New DorleVo.DmsLabel
        Me.btnCancel = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 113)
        Me.StatusBar1.Size = New System.Drawing.Size(472, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "")
        Me.imgIcons.Images.SetKeyName(2, "")
        Me.imgIcons.Images.SetKeyName(3, "")
        Me.imgIcons.Images.SetKeyName(4, "")
        Me.imgIcons.Images.SetKeyName(5, "")
        Me.imgIcons.Images.SetKeyName(6, "")
        Me.imgIcons.Images.SetKeyName(7, "")
        Me.imgIcons.Images.SetKeyName(8, "")
        Me.imgIcons.Images.SetKeyName(9, "")
        Me.imgIcons.Images.SetKeyName(10, "")
        Me.imgIcons.Images.SetKeyName(11, "")
        Me.imgIcons.Images.SetKeyName(12, "")
        Me.imgIcons.Images.SetKeyName(13, "")
        Me.imgIcons.Images.SetKeyName(14, "")
        Me.imgIcons.Images.SetKeyName(15, "")
        Me.imgIcons.Images.SetKeyName(16, "")
        Me.imgIcons.Images.SetKeyName(17, "")
        Me.imgIcons.Images.SetKeyName(18, "")
        Me.imgIcons.Images.SetKeyName(19, "")
        Me.imgIcons.Images.SetKeyName(20, "")
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        '
        'lblAuth
        '
        Me.lblAuth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAuth.ImageAlign = Nothing
        Me.lblAuth.Location = New System.Drawing.Point(24, 80)
        Me.lblAuth.Name = "lblAuth"
        Me.lblAuth.Size = New System.Drawing.Size(88, 13)
        Me.lblAuth.TabIndex = 1
        Me.lblAuth.Text = "Authority Number "
        Me.lblAuth.TextAlign = Nothing
        '
        'txtAuth
        '
        Me.txtAuth.Amc = 1
        Me.txtAuth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAuth.IsSage = False
        Me.txtAuth.Location = New System.Drawing.Point(136, 80)
        Me.txtAuth.MultiLine = False
        Me.txtAuth.MultiLineSeperator = "ü"
        Me.txtAuth.Name = "txtAuth"
        Me.txtAuth.Password = True
        Me.txtAuth.RecordName = "Auth"
        Me.txtAuth.SelectionStart = CType(0, Object)
        Me.txtAuth.Size = New System.Drawing.Size(128, 24)
        Me.txtAuth.Svmc = 0
        Me.txtAuth.TabIndex = 2
        Me.txtAuth.Type = DorleVo.DmsTextBox.DataType.String
        Me.txtAuth.Vmc = 0
        '
        'btnConfirm
        '
        Me.btnConfirm.DefaultButton = False
        Me.btnConfirm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirm.Location = New System.Drawing.Point(384, 80)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(75, 23)
        Me.btnConfirm.TabIndex = 3
        Me.btnConfirm.Text = "Confirm"
        Me.btnConfirm.UseVisualStyleBackColor = False
        '
        'lblMessage
        '
        Me.lblMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMessage.ImageAlign = Nothing
        Me.lblMessage.Location = New System.Drawing.Point(24, 8)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(31, 13)
        Me.lblMessage.TabIndex = 4
        Me.lblMessage.Text = "Label2"
        Me.lblMessage.TextAlign = Nothing
        '
        'btnCancel
        '
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(296, 80)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmHireConfirmWithKeyword
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(472, 137)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.txtAuth)
        Me.Controls.Add(Me.lblAuth)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmHireConfirmWithKeyword"
        Me.Text = "Confirmation"
        Me.Controls.SetChildIndex(Me.lblAuth, 0)
        Me.Controls.SetChildIndex(Me.txtAuth, 0)
        Me.Controls.SetChildIndex(Me.btnConfirm, 0)
        Me.Controls.SetChildIndex(Me.lblMessage, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMessage As DorleVo.DmsLabel

    Friend WithEvents btnCancel As DorleVo.DmsButton
End Class
