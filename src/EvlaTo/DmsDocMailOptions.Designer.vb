<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsDocMailOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents dmsBtnCancel As DorleVo.DmsButton
    Friend WithEvents dmsBtnSave As DorleVo.DmsButton
    Friend WithEvents CboDoctype As DorleVo.DmsComboBox
    Friend WithEvents CboTempType As DorleVo.DmsComboBox
    Friend WithEvents CboFont As DorleVo.DmsComboBox
    Friend WithEvents TbProtectPwd As System.Windows.Forms.TextBox
    Friend WithEvents TbEncryptPwd As System.Windows.Forms.TextBox
    Friend WithEvents ChkMono As System.Windows.Forms.CheckBox
    Friend WithEvents ChkDuplex As System.Windows.Forms.CheckBox
    Friend WithEvents cboDocFormat As System.Windows.Forms.ComboBox
    Friend WithEvents cboTemplateFormat As System.Windows.Forms.ComboBox
    Friend WithEvents cboFontCode As System.Windows.Forms.ComboBox
    Friend WithEvents dmsBtnSaveDets As DorleVo.DmsButton
    Friend WithEvents DmsBtnCancelOpts As DorleVo.DmsButton
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents cboFontSize As System.Windows.Forms.ComboBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DmsDocMailOptions))
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.TbProtectPwd = New System.Windows.Forms.TextBox()
        Me.TbEncryptPwd = New System.Windows.Forms.TextBox()
        Me.ChkMono = New System.Windows.Forms.CheckBox()
        Me.ChkDuplex = New System.Windows.Forms.CheckBox()
        Me.cboDocFormat = New System.Windows.Forms.ComboBox()
        Me.cboTemplateFormat = New System.Windows.Forms.ComboBox()
        Me.cboFontCode = New System.Windows.Forms.ComboBox()
        Me.dmsBtnSaveDets = New DorleVo.DmsButton()
        Me.DmsBtnCancelOpts = New DorleVo.DmsButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.cboFontSize = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Document Format"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 24)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Template Format"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(0, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 24)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Protection Password"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(0, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 24)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Encryption Password"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 24)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Address Font"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TbProtectPwd
        '
        Me.TbProtectPwd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbProtectPwd.Location = New System.Drawing.Point(120, 152)
        Me.TbProtectPwd.Name = "TbProtectPwd"
        Me.TbProtectPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TbProtectPwd.Size = New System.Drawing.Size(208, 20)
        Me.TbProtectPwd.TabIndex = 12
        Me.TbProtectPwd.Text = ""
        '
        'TbEncryptPwd
        '
        Me.TbEncryptPwd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbEncryptPwd.Location = New System.Drawing.Point(120, 184)
        Me.TbEncryptPwd.Name = "TbEncryptPwd"
        Me.TbEncryptPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TbEncryptPwd.Size = New System.Drawing.Size(208, 20)
        Me.TbEncryptPwd.TabIndex = 13
        Me.TbEncryptPwd.Text = ""
        '
        'ChkMono
        '
        Me.ChkMono.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChkMono.Location = New System.Drawing.Point(8, 224)
        Me.ChkMono.Name = "ChkMono"
        Me.ChkMono.Size = New System.Drawing.Size(96, 16)
        Me.ChkMono.TabIndex = 14
        Me.ChkMono.Text = "Monochrome"
        '
        'ChkDuplex
        '
        Me.ChkDuplex.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChkDuplex.Location = New System.Drawing.Point(104, 224)
        Me.ChkDuplex.Name = "ChkDuplex"
        Me.ChkDuplex.Size = New System.Drawing.Size(64, 16)
        Me.ChkDuplex.TabIndex = 15
        Me.ChkDuplex.Text = "Duplex"
        '
        'cboDocFormat
        '
        Me.cboDocFormat.Location = New System.Drawing.Point(120, 8)
        Me.cboDocFormat.Name = "cboDocFormat"
        Me.cboDocFormat.Size = New System.Drawing.Size(208, 21)
        Me.cboDocFormat.TabIndex = 16
        Me.cboDocFormat.Text = "ComboBox1"
        '
        'cboTemplateFormat
        '
        Me.cboTemplateFormat.Location = New System.Drawing.Point(120, 40)
        Me.cboTemplateFormat.Name = "cboTemplateFormat"
        Me.cboTemplateFormat.Size = New System.Drawing.Size(208, 21)
        Me.cboTemplateFormat.TabIndex = 17
        Me.cboTemplateFormat.Text = "ComboBox1"
        '
        'cboFontCode
        '
        Me.cboFontCode.Location = New System.Drawing.Point(120, 72)
        Me.cboFontCode.Name = "cboFontCode"
        Me.cboFontCode.Size = New System.Drawing.Size(208, 21)
        Me.cboFontCode.TabIndex = 18
        Me.cboFontCode.Text = "ComboBox1"
        '
        'dmsBtnSaveDets
        '
        Me.dmsBtnSaveDets.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnSaveDets.DefaultButton = False
        Me.dmsBtnSaveDets.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnSaveDets.ForeColor = System.Drawing.Color.White
        Me.dmsBtnSaveDets.Location = New System.Drawing.Point(168, 216)
        Me.dmsBtnSaveDets.Name = "dmsBtnSaveDets"
        Me.dmsBtnSaveDets.TabIndex = 19
        Me.dmsBtnSaveDets.Text = "Save"
        '
        'DmsBtnCancelOpts
        '
        Me.DmsBtnCancelOpts.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsBtnCancelOpts.DefaultButton = False
        Me.DmsBtnCancelOpts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsBtnCancelOpts.ForeColor = System.Drawing.Color.White
        Me.DmsBtnCancelOpts.Location = New System.Drawing.Point(256, 216)
        Me.DmsBtnCancelOpts.Name = "DmsBtnCancelOpts"
        Me.DmsBtnCancelOpts.TabIndex = 20
        Me.DmsBtnCancelOpts.Text = "Cancel"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 24)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Font Size"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboFontSize
        '
        Me.cboFontSize.Location = New System.Drawing.Point(120, 104)
        Me.cboFontSize.Name = "cboFontSize"
        Me.cboFontSize.Size = New System.Drawing.Size(208, 21)
        Me.cboFontSize.TabIndex = 22
        '
        'DmsDocMailOptions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(338, 256)
        Me.Controls.Add(Me.cboFontSize)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsBtnCancelOpts)
        Me.Controls.Add(Me.dmsBtnSaveDets)
        Me.Controls.Add(Me.cboFontCode)
        Me.Controls.Add(Me.cboTemplateFormat)
        Me.Controls.Add(Me.cboDocFormat)
        Me.Controls.Add(Me.ChkDuplex)
        Me.Controls.Add(Me.ChkMono)
        Me.Controls.Add(Me.TbEncryptPwd)
        Me.Controls.Add(Me.TbProtectPwd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DmsDocMailOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Navigator Click-to-Mail Options"
        Me.ResumeLayout(False)

    End Sub

End Class
