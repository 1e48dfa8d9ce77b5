<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsMessageBox
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblText = New DevExpress.XtraEditors.LabelControl()
        Me.lblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.DmsButton3 = New DmsButton()
        Me.DmsButton2 = New DmsButton()
        Me.DmsButton1 = New DmsButton()
        Me.picicon = New System.Windows.Forms.PictureBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.picicon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.MidnightBlue
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl1.Controls.Add(Me.lblText)
        Me.PanelControl1.Controls.Add(Me.lblTitle)
        Me.PanelControl1.Controls.Add(Me.DmsButton3)
        Me.PanelControl1.Controls.Add(Me.DmsButton2)
        Me.PanelControl1.Controls.Add(Me.DmsButton1)
        Me.PanelControl1.Controls.Add(Me.picicon)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(394, 211)
        Me.PanelControl1.TabIndex = 11
        '
        'lblText
        '
        Me.lblText.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblText.Appearance.Options.UseFont = True
        Me.lblText.Appearance.Options.UseForeColor = True
        Me.lblText.Appearance.Options.UseTextOptions = True
        Me.lblText.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblText.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.lblText.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblText.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblText.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblText.Location = New System.Drawing.Point(0, 98)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(389, 46)
        Me.lblText.TabIndex = 16
        Me.lblText.Text = "LabelControl1"
        '
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTitle.Appearance.Options.UseFont = True
        Me.lblTitle.Appearance.Options.UseForeColor = True
        Me.lblTitle.Appearance.Options.UseTextOptions = True
        Me.lblTitle.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTitle.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTitle.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTitle.Location = New System.Drawing.Point(6, 72)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(389, 20)
        Me.lblTitle.TabIndex = 15
        Me.lblTitle.Text = "LabelControl1"
        '
        'DmsButton3
        '
        Me.DmsButton3.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.DmsButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.DmsButton3.Appearance.Options.UseBackColor = True
        Me.DmsButton3.Appearance.Options.UseForeColor = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.DmsDataControl = Nothing
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(12, 167)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton3.TabIndex = 14
        Me.DmsButton3.Text = "DmsButton3"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(115, 167)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 13
        Me.DmsButton2.Text = "DmsButton2"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(206, 167)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 12
        Me.DmsButton1.Text = "DmsButton1"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'picicon
        '
        Me.picicon.BackColor = System.Drawing.Color.Transparent
        Me.picicon.Location = New System.Drawing.Point(164, 11)
        Me.picicon.Name = "picicon"
        Me.picicon.Size = New System.Drawing.Size(62, 42)
        Me.picicon.TabIndex = 11
        Me.picicon.TabStop = False
        '
        'frmDmsMessageBox
        '
        Me.Appearance.BackColor = System.Drawing.Color.Black
        Me.Appearance.BorderColor = System.Drawing.Color.DarkBlue
        Me.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseBorderColor = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 211)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Glow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmDmsMessageBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.picicon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsButton3 As DmsButton
    Friend WithEvents DmsButton2 As DmsButton
    Friend WithEvents DmsButton1 As DmsButton
    Friend WithEvents picicon As System.Windows.Forms.PictureBox
End Class
