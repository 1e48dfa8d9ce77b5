<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMitsubishiCostWarrantyJobLine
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

    Friend WithEvents radStandard As System.Windows.Forms.RadioButton
    Friend WithEvents radService As System.Windows.Forms.RadioButton
    Friend WithEvents btnOk As DorleVo.DmsButton
    Friend WithEvents txtLabourRate As DorleVo.DmsTextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.radStandard = New System.Windows.Forms.RadioButton
        Me.radService = New System.Windows.Forms.RadioButton
        Me.btnOk = New DorleVo.DmsButton
        Me.txtLabourRate = New DorleVo.DmsTextBox
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 123)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(424, 24)
        Me.StatusBar1.Visible = False
        '
        'radStandard
        '
        Me.radStandard.Checked = True
        Me.radStandard.Location = New System.Drawing.Point(32, 24)
        Me.radStandard.Name = "radStandard"
        Me.radStandard.Size = New System.Drawing.Size(280, 24)
        Me.radStandard.TabIndex = 1
        Me.radStandard.TabStop = True
        Me.radStandard.Text = "Standard Warranty Rate"
        '
        'radService
        '
        Me.radService.Location = New System.Drawing.Point(32, 64)
        Me.radService.Name = "radService"
        Me.radService.Size = New System.Drawing.Size(168, 24)
        Me.radService.TabIndex = 2
        Me.radService.Text = "Service Warranty Rate"
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.Color.MediumBlue
        Me.btnOk.DefaultButton = True
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.ForeColor = System.Drawing.Color.White
        Me.btnOk.Location = New System.Drawing.Point(336, 88)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "OK"
        '
        'txtLabourRate
        '
        Me.txtLabourRate.Amc = 132
        Me.txtLabourRate.Location = New System.Drawing.Point(200, 64)
        Me.txtLabourRate.MultiLine = False
        Me.txtLabourRate.Name = "txtLabourRate"
        Me.txtLabourRate.Password = False
        Me.txtLabourRate.RecordName = "Jobcard"
        Me.txtLabourRate.Size = New System.Drawing.Size(88, 24)
        Me.txtLabourRate.Svmc = 1
        Me.txtLabourRate.TabIndex = 4
        Me.txtLabourRate.Type = DorleVo.DmsTextBox.DataType.amount
        Me.txtLabourRate.Visible = False
        Me.txtLabourRate.Vmc = 1
        '
        'frmMitsubishiCostWarrantyJobLine
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(424, 147)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtLabourRate)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.radService)
        Me.Controls.Add(Me.radStandard)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmMitsubishiCostWarrantyJobLine"
        Me.Text = "Mitsubishi Labour Rate"
        Me.Controls.SetChildIndex(Me.radStandard, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.radService, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.txtLabourRate, 0)
        Me.ResumeLayout(False)

    End Sub
End Class
