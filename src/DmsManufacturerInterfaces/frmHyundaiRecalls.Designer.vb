<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHyundaiRecalls
    Inherits TalvoTia.frmDmsBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHyundaiRecalls))
        Me.UserNameLabel = New DorleVo.DmsLabel()
        Me.PasswordLabel = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.UserNameTextBox = New DorleVo.DmsTextBox()
        Me.PasswordTextBox = New DorleVo.DmsTextBox()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 228)
        Me.StatusBar1.Size = New System.Drawing.Size(0, 0)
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
        'UserNameLabel
        '
        Me.UserNameLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UserNameLabel.ImageAlign = Nothing
        Me.UserNameLabel.Location = New System.Drawing.Point(42, 53)
        Me.UserNameLabel.Name = "UserNameLabel"
        Me.UserNameLabel.Size = New System.Drawing.Size(22, 13)
        Me.UserNameLabel.TabIndex = 5
        Me.UserNameLabel.Text = "User"
        Me.UserNameLabel.TextAlign = Nothing
        '
        'PasswordLabel
        '
        Me.PasswordLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PasswordLabel.ImageAlign = Nothing
        Me.PasswordLabel.Location = New System.Drawing.Point(42, 96)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(46, 13)
        Me.PasswordLabel.TabIndex = 6
        Me.PasswordLabel.Text = "Password"
        Me.PasswordLabel.TextAlign = Nothing
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(375, 139)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 3
        Me.DmsButton1.Text = "Save"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.Amc = 1
        Me.UserNameTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.UserNameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameTextBox.IsSage = False
        Me.UserNameTextBox.Location = New System.Drawing.Point(145, 53)
        Me.UserNameTextBox.MultiLine = False
        Me.UserNameTextBox.MultiLineSeperator = "ü"
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.Password = False
        Me.UserNameTextBox.RecordName = "Settings"
        Me.UserNameTextBox.SelectionStart = CType(0, Object)
        Me.UserNameTextBox.Size = New System.Drawing.Size(200, 24)
        Me.UserNameTextBox.Svmc = 0
        Me.UserNameTextBox.TabIndex = 1
        Me.UserNameTextBox.Type = DorleVo.DmsTextBox.DataType.Character
        Me.UserNameTextBox.Vmc = 0
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Amc = 2
        Me.PasswordTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PasswordTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextBox.IsSage = False
        Me.PasswordTextBox.Location = New System.Drawing.Point(145, 96)
        Me.PasswordTextBox.MultiLine = False
        Me.PasswordTextBox.MultiLineSeperator = "ü"
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Password = False
        Me.PasswordTextBox.RecordName = "Settings"
        Me.PasswordTextBox.SelectionStart = CType(0, Object)
        Me.PasswordTextBox.Size = New System.Drawing.Size(200, 24)
        Me.PasswordTextBox.Svmc = 0
        Me.PasswordTextBox.TabIndex = 2
        Me.PasswordTextBox.Type = DorleVo.DmsTextBox.DataType.Character
        Me.PasswordTextBox.Vmc = 0
        '
        'Appearance
        '
        Me.Appearance.Options.UseFont = True
        '
        'frmHyundaiRecalls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(507, 250)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.UserNameTextBox)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.UserNameLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmHyundaiRecalls"
        Me.Text = "Hyundai Recall Setup"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.UserNameLabel, 0)
        Me.Controls.SetChildIndex(Me.PasswordLabel, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.UserNameTextBox, 0)
        Me.Controls.SetChildIndex(Me.PasswordTextBox, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents UserNameLabel As DorleVo.DmsLabel
    Friend WithEvents PasswordLabel As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents UserNameTextBox As DorleVo.DmsTextBox
    Friend WithEvents PasswordTextBox As DorleVo.DmsTextBox
End Class
