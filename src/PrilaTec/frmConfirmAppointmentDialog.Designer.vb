<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfirmAppointmentDialog
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblJobNoText As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents btnConfirm As DorleVo.DmsButton
    Friend WithEvents lblLoanCarMessage As DorleVo.DmsLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfirmAppointmentDialog))
        Me.lblJobNoText = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.btnConfirm = New DorleVo.DmsButton()
        Me.lblLoanCarMessage = New DorleVo.DmsLabel()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 160)
        Me.StatusBar1.Size = New System.Drawing.Size(418, 24)
        Me.StatusBar1.Visible = False
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'lblJobNoText
        '
        Me.lblJobNoText.ForeColor = System.Drawing.Color.Empty
        Me.lblJobNoText.Location = New System.Drawing.Point(16, 24)
        Me.lblJobNoText.Name = "lblJobNoText"
        Me.lblJobNoText.Size = New System.Drawing.Size(384, 23)
        Me.lblJobNoText.TabIndex = 1
        Me.lblJobNoText.Text = "Label1"
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 1
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = 0
        Me.DmsCheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.ForeColor = System.Drawing.Color.Empty
        Me.DmsCheckBox1.Location = New System.Drawing.Point(14, 88)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.RecordName = "PrintJobCard"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(296, 24)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 2
        Me.DmsCheckBox1.Text = "Print Job Cards?"
        Me.DmsCheckBox1.Vmc = 0
        '
        'btnConfirm
        '
        Me.btnConfirm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConfirm.BackColor = System.Drawing.Color.MediumBlue
        Me.btnConfirm.DefaultButton = True
        Me.btnConfirm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirm.ForeColor = System.Drawing.Color.White
        Me.btnConfirm.Location = New System.Drawing.Point(336, 120)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(75, 23)
        Me.btnConfirm.TabIndex = 3
        Me.btnConfirm.Text = "Ok"
        Me.btnConfirm.UseVisualStyleBackColor = False
        '
        'lblLoanCarMessage
        '
        Me.lblLoanCarMessage.ForeColor = System.Drawing.Color.Empty
        Me.lblLoanCarMessage.Location = New System.Drawing.Point(16, 56)
        Me.lblLoanCarMessage.Name = "lblLoanCarMessage"
        Me.lblLoanCarMessage.Size = New System.Drawing.Size(384, 23)
        Me.lblLoanCarMessage.TabIndex = 4
        Me.lblLoanCarMessage.Text = "Label1"
        '
        'frmConfirmAppointmentDialog
        '
        Me.AcceptButton = Me.btnConfirm
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(418, 184)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblLoanCarMessage)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.lblJobNoText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmConfirmAppointmentDialog"
        Me.Text = "Appointment Created"
        Me.Controls.SetChildIndex(Me.lblJobNoText, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.btnConfirm, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.lblLoanCarMessage, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
