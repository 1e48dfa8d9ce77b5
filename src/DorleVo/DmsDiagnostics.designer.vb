Partial Class DmsDiagnostics
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Button2 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents txtDiag As System.Windows.Forms.TextBox
    Friend WithEvents btnVer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnServ As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents saveDlg As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button6 As DevExpress.XtraEditors.SimpleButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DmsDiagnostics))
        Me.txtDiag = New System.Windows.Forms.TextBox()
        Me.Button2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVer = New DevExpress.XtraEditors.SimpleButton()
        Me.btnServ = New DevExpress.XtraEditors.SimpleButton()
        Me.Button1 = New DevExpress.XtraEditors.SimpleButton()
        Me.saveDlg = New System.Windows.Forms.SaveFileDialog()
        Me.Button3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button4 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button5 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'txtDiag
        '
        Me.txtDiag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtDiag.BackColor = System.Drawing.Color.GhostWhite
        Me.txtDiag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDiag.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiag.Location = New System.Drawing.Point(8, 8)
        Me.txtDiag.Multiline = True
        Me.txtDiag.Name = "txtDiag"
        Me.txtDiag.ReadOnly = True
        Me.txtDiag.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDiag.Size = New System.Drawing.Size(888, 318)
        Me.txtDiag.TabIndex = 0
        Me.txtDiag.Text = ""
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.AliceBlue
        Me.Button2.Location = New System.Drawing.Point(904, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 32)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Clear Panel"
        '
        'btnVer
        '
        Me.btnVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVer.BackColor = System.Drawing.Color.AliceBlue
        Me.btnVer.Location = New System.Drawing.Point(904, 48)
        Me.btnVer.Name = "btnVer"
        Me.btnVer.Size = New System.Drawing.Size(104, 32)
        Me.btnVer.TabIndex = 3
        Me.btnVer.Text = "DB Version"
        '
        'btnServ
        '
        Me.btnServ.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnServ.BackColor = System.Drawing.Color.AliceBlue
        Me.btnServ.Location = New System.Drawing.Point(904, 88)
        Me.btnServ.Name = "btnServ"
        Me.btnServ.Size = New System.Drawing.Size(104, 32)
        Me.btnServ.TabIndex = 4
        Me.btnServ.Text = "Server Location"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.AliceBlue
        Me.Button1.Location = New System.Drawing.Point(904, 288)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 32)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Save Log"
        '
        'saveDlg
        '
        Me.saveDlg.DefaultExt = "log"
        Me.saveDlg.Filter = "log|*.log"
        Me.saveDlg.Title = "Save Diagnostic Log"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.AliceBlue
        Me.Button3.Location = New System.Drawing.Point(904, 128)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 32)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Threads"
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.AliceBlue
        Me.Button4.Location = New System.Drawing.Point(904, 168)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 32)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "DB Diagnostics"
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.AliceBlue
        Me.Button5.Location = New System.Drawing.Point(904, 208)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 32)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "Server Time"
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.Color.AliceBlue
        Me.Button6.Location = New System.Drawing.Point(904, 248)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 32)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "Speed Test"
        '
        'DmsDiagnostics
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1018, 330)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnServ)
        Me.Controls.Add(Me.btnVer)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtDiag)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, 500)
        Me.MaximizeBox = False
        Me.Name = "DmsDiagnostics"
        Me.Opacity = 0.8R
        Me.ShowInTaskbar = False
        Me.Text = "Navigator Diagnostics"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
