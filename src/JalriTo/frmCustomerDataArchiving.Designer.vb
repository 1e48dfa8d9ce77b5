<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerDataArchiving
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerDataArchiving))
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.DmsLabel22 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsLabel19 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.TamplateName = New DorleVo.DmsTextBox()
        Me.lblActiveTemplate = New DorleVo.DmsLabel()
        Me.GroupControl4 = New DorleVo.DmsGroupControl()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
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
        'GroupControl3
        '
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.Gray
        Me.GroupControl3.Appearance.BackColor2 = System.Drawing.Color.Gray
        Me.GroupControl3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.Appearance.Options.UseBorderColor = True
        Me.GroupControl3.Appearance.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.DmsTextBox14)
        Me.GroupControl3.Controls.Add(Me.DmsLabel22)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox12)
        Me.GroupControl3.Controls.Add(Me.DmsLabel19)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox1)
        Me.GroupControl3.Controls.Add(Me.DmsLabel1)
        Me.GroupControl3.Controls.Add(Me.TamplateName)
        Me.GroupControl3.Controls.Add(Me.lblActiveTemplate)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(413, 193)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Customer settings"
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 5
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(321, 130)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "GDPR"
        Me.DmsTextBox14.SelectionStart = CType(0, Object)
        Me.DmsTextBox14.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 60
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Number_
        Me.DmsTextBox14.Vmc = 2
        '
        'DmsLabel22
        '
        Me.DmsLabel22.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel22.Appearance.Options.UseForeColor = True
        Me.DmsLabel22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel22.ImageAlign = Nothing
        Me.DmsLabel22.Location = New System.Drawing.Point(5, 132)
        Me.DmsLabel22.Name = "DmsLabel22"
        Me.DmsLabel22.Size = New System.Drawing.Size(203, 13)
        Me.DmsLabel22.TabIndex = 59
        Me.DmsLabel22.Text = "Number of months to delete if no invoices:"
        Me.DmsLabel22.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 4
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(321, 98)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "GDPR"
        Me.DmsTextBox12.SelectionStart = CType(0, Object)
        Me.DmsTextBox12.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 57
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Number_
        Me.DmsTextBox12.Vmc = 2
        '
        'DmsLabel19
        '
        Me.DmsLabel19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel19.Appearance.Options.UseForeColor = True
        Me.DmsLabel19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel19.ImageAlign = Nothing
        Me.DmsLabel19.Location = New System.Drawing.Point(5, 100)
        Me.DmsLabel19.Name = "DmsLabel19"
        Me.DmsLabel19.Size = New System.Drawing.Size(267, 13)
        Me.DmsLabel19.TabIndex = 56
        Me.DmsLabel19.Text = "Number of months to set as no-follow up  if no invoices:"
        Me.DmsLabel19.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 5
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(323, 62)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "GDPR"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 55
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Number_
        Me.DmsTextBox1.Vmc = 1
        '
        'DmsLabel1
        '
        Me.DmsLabel1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel1.Appearance.Options.UseForeColor = True
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(7, 64)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(204, 13)
        Me.DmsLabel1.TabIndex = 54
        Me.DmsLabel1.Text = "Number of months to delete if no contact :"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'TamplateName
        '
        Me.TamplateName.Amc = 4
        Me.TamplateName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TamplateName.Appearance.Options.UseFont = True
        Me.TamplateName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TamplateName.DmsDataControl = Nothing
        Me.TamplateName.IsModified = False
        Me.TamplateName.IsSage = False
        Me.TamplateName.Location = New System.Drawing.Point(323, 28)
        Me.TamplateName.MultiLine = False
        Me.TamplateName.MultiLineSeperator = "ü"
        Me.TamplateName.Name = "TamplateName"
        Me.TamplateName.Password = False
        Me.TamplateName.RecordName = "GDPR"
        Me.TamplateName.SelectionStart = CType(0, Object)
        Me.TamplateName.Size = New System.Drawing.Size(54, 24)
        Me.TamplateName.Svmc = 0
        Me.TamplateName.TabIndex = 53
        Me.TamplateName.Type = DorleVo.DmsTextBox.DataType.Number_
        Me.TamplateName.Vmc = 1
        '
        'lblActiveTemplate
        '
        Me.lblActiveTemplate.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblActiveTemplate.Appearance.Options.UseForeColor = True
        Me.lblActiveTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblActiveTemplate.ImageAlign = Nothing
        Me.lblActiveTemplate.Location = New System.Drawing.Point(7, 28)
        Me.lblActiveTemplate.Name = "lblActiveTemplate"
        Me.lblActiveTemplate.Size = New System.Drawing.Size(277, 13)
        Me.lblActiveTemplate.TabIndex = 52
        Me.lblActiveTemplate.Text = "Number of months of no contact to mark as no-follow up :"
        Me.lblActiveTemplate.TextAlign = Nothing
        '
        'GroupControl4
        '
        Me.GroupControl4.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.GroupControl4.Appearance.Options.UseBackColor = True
        Me.GroupControl4.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl4.Controls.Add(Me.DmsLabel2)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox3)
        Me.GroupControl4.Controls.Add(Me.DmsLabel3)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 226)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(413, 193)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Vehicle settings"
        '
        'DmsLabel3
        '
        Me.DmsLabel3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel3.Appearance.Options.UseForeColor = True
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(7, 41)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(311, 13)
        Me.DmsLabel3.TabIndex = 56
        Me.DmsLabel3.Text = "Number of months of no service contact to mark as no-follow up:"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 6
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(334, 38)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "GDPR"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 57
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Number_
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsLabel2
        '
        Me.DmsLabel2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel2.Appearance.Options.UseForeColor = True
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(7, 99)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(314, 13)
        Me.DmsLabel2.TabIndex = 58
        Me.DmsLabel2.Text = "Number of months of no service contact to delete from customer:"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 7
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(334, 94)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "GDPR"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 59
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Number_
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(350, 439)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 4
        Me.DmsButton1.Text = "Close"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'frmCustomerDataArchiving
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 474)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmCustomerDataArchiving.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmCustomerDataArchiving"
        Me.Text = "Setup Customer/Vehicle Data Archiving"
        Me.Controls.SetChildIndex(Me.GroupControl3, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl4, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel22 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel19 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents TamplateName As DorleVo.DmsTextBox
    Friend WithEvents lblActiveTemplate As DorleVo.DmsLabel
    Friend WithEvents GroupControl4 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
End Class
