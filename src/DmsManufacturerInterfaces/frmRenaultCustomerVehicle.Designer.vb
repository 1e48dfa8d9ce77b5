Partial Class frmRenaultCustomerVehicle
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRenaultCustomerVehicle))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(-1, 237)
        Me.StatusBar1.Size = New System.Drawing.Size(567, 24)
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(26, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Type Code"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(26, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Fabrication Code"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(26, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Aftersales Type"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(26, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Paint Code"
        Me.Label4.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(26, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "New/Used"
        Me.Label5.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 7
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = New String() {"Private", "Industrial", "Utility"}
        Me.DmsLookup1.DmsRecordName = "CustomerVehicle"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(130, 115)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(232, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 4
        Me.DmsLookup1.Value = New String() {"VP", "VW", "VI"}
        Me.DmsLookup1.Vmc = 6
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 7
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = New String() {"Opaque", "Acrylic", "Superglass", "Metallic", "Pearlescent"}
        Me.DmsLookup2.DmsRecordName = "CustomerVehicle"
        Me.DmsLookup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Location = New System.Drawing.Point(130, 147)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(232, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 5
        Me.DmsLookup2.Value = New String() {"O", "A", "V", "M", "N"}
        Me.DmsLookup2.Vmc = 5
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 7
        Me.DmsLookup3.DefaultValue = "1"
        Me.DmsLookup3.Description = New String() {"New", "Used"}
        Me.DmsLookup3.DmsRecordName = "CustomerVehicle"
        Me.DmsLookup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Location = New System.Drawing.Point(130, 179)
        Me.DmsLookup3.LookupAmc = "0"
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = Nothing
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(96, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 6
        Me.DmsLookup3.Value = New String() {"VN", "VO"}
        Me.DmsLookup3.Vmc = 7
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 7
        Me.DmsTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(130, 19)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "CustomerVehicle"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 3
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 10
        Me.DmsTextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(130, 83)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "CustomerVehicle"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 2
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(26, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Gearbox No"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 7
        Me.DmsTextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(130, 51)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "CustomerVehicle"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 2
        '
        'frmRenaultCustomerVehicle
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(567, 262)
        Me.ControlBox = False
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsLookup3)
        Me.Controls.Add(Me.DmsLookup2)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmRenaultCustomerVehicle"
        Me.NoClosure = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup2, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
End Class
