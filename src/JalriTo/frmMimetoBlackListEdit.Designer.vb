Partial Class frmMimetoBlackListEdit
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsTxtCustName As DorleVo.DmsTextBox
    Friend WithEvents DmsTxtPhone As DorleVo.DmsTextBox
    Friend WithEvents DmsTxtEmail As DorleVo.DmsTextBox
    Friend WithEvents CheckBoxOverride As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSms As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEmail As System.Windows.Forms.CheckBox
    Friend WithEvents DmsButton2 As DorleVo.DmsButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMimetoBlackListEdit))
        Me.DmsTxtCustName = New DorleVo.DmsTextBox()
        Me.DmsTxtPhone = New DorleVo.DmsTextBox()
        Me.DmsTxtEmail = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.CheckBoxOverride = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSms = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEmail = New System.Windows.Forms.CheckBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 272)
        Me.StatusBar1.Size = New System.Drawing.Size(344, 24)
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
        'DmsTxtCustName
        '
        Me.DmsTxtCustName.Amc = 1
        Me.DmsTxtCustName.Enabled = False
        Me.DmsTxtCustName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTxtCustName.IsSage = False
        Me.DmsTxtCustName.Location = New System.Drawing.Point(112, 16)
        Me.DmsTxtCustName.MultiLine = False
        Me.DmsTxtCustName.MultiLineSeperator = "ü"
        Me.DmsTxtCustName.Name = "DmsTxtCustName"
        Me.DmsTxtCustName.Password = False
        Me.DmsTxtCustName.RecordName = "customer"
        Me.DmsTxtCustName.SelectionStart = 0
        Me.DmsTxtCustName.Size = New System.Drawing.Size(210, 24)
        Me.DmsTxtCustName.Svmc = 0
        Me.DmsTxtCustName.TabIndex = 1
        Me.DmsTxtCustName.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTxtCustName.Vmc = 0
        '
        'DmsTxtPhone
        '
        Me.DmsTxtPhone.Amc = 2
        Me.DmsTxtPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTxtPhone.IsSage = False
        Me.DmsTxtPhone.Location = New System.Drawing.Point(112, 56)
        Me.DmsTxtPhone.MultiLine = False
        Me.DmsTxtPhone.MultiLineSeperator = "ü"
        Me.DmsTxtPhone.Name = "DmsTxtPhone"
        Me.DmsTxtPhone.Password = False
        Me.DmsTxtPhone.RecordName = "customer"
        Me.DmsTxtPhone.SelectionStart = 0
        Me.DmsTxtPhone.Size = New System.Drawing.Size(210, 24)
        Me.DmsTxtPhone.Svmc = 0
        Me.DmsTxtPhone.TabIndex = 2
        Me.DmsTxtPhone.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTxtPhone.Vmc = 0
        '
        'DmsTxtEmail
        '
        Me.DmsTxtEmail.Amc = 3
        Me.DmsTxtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTxtEmail.IsSage = False
        Me.DmsTxtEmail.Location = New System.Drawing.Point(112, 96)
        Me.DmsTxtEmail.MultiLine = False
        Me.DmsTxtEmail.MultiLineSeperator = "ü"
        Me.DmsTxtEmail.Name = "DmsTxtEmail"
        Me.DmsTxtEmail.Password = False
        Me.DmsTxtEmail.RecordName = "customer"
        Me.DmsTxtEmail.SelectionStart = 0
        Me.DmsTxtEmail.Size = New System.Drawing.Size(210, 24)
        Me.DmsTxtEmail.Svmc = 0
        Me.DmsTxtEmail.TabIndex = 3
        Me.DmsTxtEmail.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTxtEmail.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Customer Name"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Mobile Number"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Email Address"
        Me.Label3.TextAlign = Nothing
        '
        'CheckBoxOverride
        '
        Me.CheckBoxOverride.Location = New System.Drawing.Point(112, 200)
        Me.CheckBoxOverride.Name = "CheckBoxOverride"
        Me.CheckBoxOverride.Size = New System.Drawing.Size(210, 24)
        Me.CheckBoxOverride.TabIndex = 7
        Me.CheckBoxOverride.Text = "Master File Override"
        '
        'CheckBoxSms
        '
        Me.CheckBoxSms.Location = New System.Drawing.Point(112, 168)
        Me.CheckBoxSms.Name = "CheckBoxSms"
        Me.CheckBoxSms.Size = New System.Drawing.Size(210, 24)
        Me.CheckBoxSms.TabIndex = 8
        Me.CheckBoxSms.Text = "Exclude for SMS"
        '
        'CheckBoxEmail
        '
        Me.CheckBoxEmail.Location = New System.Drawing.Point(112, 136)
        Me.CheckBoxEmail.Name = "CheckBoxEmail"
        Me.CheckBoxEmail.Size = New System.Drawing.Size(210, 24)
        Me.CheckBoxEmail.TabIndex = 9
        Me.CheckBoxEmail.Text = "Exclude for Email"
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(176, 240)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 10
        Me.DmsButton1.Text = "Cancel"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(256, 240)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 11
        Me.DmsButton2.Text = "OK"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'frmMimetoBlackListEdit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(344, 274)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.CheckBoxEmail)
        Me.Controls.Add(Me.CheckBoxSms)
        Me.Controls.Add(Me.CheckBoxOverride)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DmsTxtEmail)
        Me.Controls.Add(Me.DmsTxtPhone)
        Me.Controls.Add(Me.DmsTxtCustName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMimetoBlackListEdit"
        Me.Text = "Edit Black List Item"
        Me.Controls.SetChildIndex(Me.DmsTxtCustName, 0)
        Me.Controls.SetChildIndex(Me.DmsTxtPhone, 0)
        Me.Controls.SetChildIndex(Me.DmsTxtEmail, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.CheckBoxOverride, 0)
        Me.Controls.SetChildIndex(Me.CheckBoxSms, 0)
        Me.Controls.SetChildIndex(Me.CheckBoxEmail, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
