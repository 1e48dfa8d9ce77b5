<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTrustPilotSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTrustPilotSetup))
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.btnSave = New DorleVo.DmsButton()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(39, 24)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(114, 13)
        Me.DmsLabel1.TabIndex = 2
        Me.DmsLabel1.Text = "Trust Pilot Email for SYRINEX"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(39, 74)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(124, 13)
        Me.DmsLabel2.TabIndex = 3
        Me.DmsLabel2.Text = "Location Id (can be blank)"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(39, 122)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(183, 13)
        Me.DmsLabel3.TabIndex = 4
        Me.DmsLabel3.Text = "Jobs Email Template ID (Can be blank)"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(39, 167)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(199, 13)
        Me.DmsLabel4.TabIndex = 5
        Me.DmsLabel4.Text = "Vehicles Email Template ID (Can be blank)"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(39, 212)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(186, 13)
        Me.DmsLabel5.TabIndex = 6
        Me.DmsLabel5.Text = "Parts Email Template ID (Can be blank)"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(279, 22)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "TrustPilot"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(396, 26)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 7
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Email
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(279, 74)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "TrustPilot"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(396, 26)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 8
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(279, 122)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "TrustPilot"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(396, 26)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 9
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 4
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(279, 167)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "TrustPilot"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(396, 26)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 10
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 5
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(279, 212)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "TrustPilot"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(396, 26)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 11
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 6
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(37, 266)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Send for Jobs when Released ?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "TrustPilot"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(259, 20)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 12
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 1
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 6
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(35, 303)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Send for Vehicles when delivered ?"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "TrustPilot"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(263, 20)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 13
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 2
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 6
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = Nothing
        Me.DmsCheckBox3.Location = New System.Drawing.Point(35, 341)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Send for Parts Invoices ?"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "TrustPilot"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(261, 20)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 14
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 3
        '
        'btnSave
        '
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(635, 395)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 15
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmTrustPilotSetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(731, 450)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.DmsCheckBox3)
        Me.Controls.Add(Me.DmsCheckBox2)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmTrustPilotSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmTrustPilotSetup"
        'Me.Ribbon = Nothing
        Me.Text = "Trust Pilot Setup"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox3, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents btnSave As DorleVo.DmsButton
End Class
