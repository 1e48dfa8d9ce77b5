<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateWarrantyClaim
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreateWarrantyClaim))
        Me.RegTextBox = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.VrmCheckButton = New DorleVo.DmsButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.CreateClaimButton = New DorleVo.DmsButton()
        Me.RefTextBox = New DorleVo.DmsTextBox()
        Me.RefLabel = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DealerNameTextBox = New DorleVo.DmsTextBox()
        Me.DealerNameLabel = New DorleVo.DmsLabel()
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
        'RegTextBox
        '
        Me.RegTextBox.Amc = 1
        Me.RegTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.RegTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegTextBox.IsSage = False
        Me.RegTextBox.Location = New System.Drawing.Point(170, 53)
        Me.RegTextBox.MultiLine = False
        Me.RegTextBox.MultiLineSeperator = "ü"
        Me.RegTextBox.Name = "RegTextBox"
        Me.RegTextBox.Password = False
        Me.RegTextBox.RecordName = "VehicleData"
        Me.RegTextBox.SelectionStart = CType(0, Object)
        Me.RegTextBox.Size = New System.Drawing.Size(88, 24)
        Me.RegTextBox.Svmc = 0
        Me.RegTextBox.TabIndex = 5
        Me.RegTextBox.Type = DorleVo.DmsTextBox.DataType.String
        Me.RegTextBox.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(41, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Reg. No."
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(170, 95)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "VehicleData"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(469, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 7
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(41, 95)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(60, 13)
        Me.DmsLabel1.TabIndex = 8
        Me.DmsLabel1.Text = "Vehicle Type"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'VrmCheckButton
        '
        Me.VrmCheckButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VrmCheckButton.Appearance.Options.UseFont = True
        Me.VrmCheckButton.DefaultButton = False
        Me.VrmCheckButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VrmCheckButton.Location = New System.Drawing.Point(312, 54)
        Me.VrmCheckButton.Name = "VrmCheckButton"
        Me.VrmCheckButton.Size = New System.Drawing.Size(105, 23)
        Me.VrmCheckButton.TabIndex = 9
        Me.VrmCheckButton.Text = "VRM Check"
        Me.VrmCheckButton.UseVisualStyleBackColor = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 9
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(170, 134)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "VehicleData"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(328, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 10
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(41, 134)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(17, 13)
        Me.DmsLabel2.TabIndex = 11
        Me.DmsLabel2.Text = "VIN"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'CreateClaimButton
        '
        Me.CreateClaimButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateClaimButton.Appearance.Options.UseFont = True
        Me.CreateClaimButton.DefaultButton = False
        Me.CreateClaimButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreateClaimButton.Location = New System.Drawing.Point(170, 304)
        Me.CreateClaimButton.Name = "CreateClaimButton"
        Me.CreateClaimButton.Size = New System.Drawing.Size(105, 23)
        Me.CreateClaimButton.TabIndex = 12
        Me.CreateClaimButton.Text = "Create Claim"
        Me.CreateClaimButton.UseVisualStyleBackColor = False
        '
        'RefTextBox
        '
        Me.RefTextBox.Amc = 5
        Me.RefTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.RefTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefTextBox.IsSage = False
        Me.RefTextBox.Location = New System.Drawing.Point(170, 175)
        Me.RefTextBox.MultiLine = False
        Me.RefTextBox.MultiLineSeperator = "ü"
        Me.RefTextBox.Name = "RefTextBox"
        Me.RefTextBox.Password = False
        Me.RefTextBox.RecordName = "ClaimReq"
        Me.RefTextBox.SelectionStart = CType(0, Object)
        Me.RefTextBox.Size = New System.Drawing.Size(134, 24)
        Me.RefTextBox.Svmc = 0
        Me.RefTextBox.TabIndex = 13
        Me.RefTextBox.Type = DorleVo.DmsTextBox.DataType.String
        Me.RefTextBox.Vmc = 0
        '
        'RefLabel
        '
        Me.RefLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefLabel.ImageAlign = Nothing
        Me.RefLabel.Location = New System.Drawing.Point(41, 175)
        Me.RefLabel.Name = "RefLabel"
        Me.RefLabel.Size = New System.Drawing.Size(89, 13)
        Me.RefLabel.TabIndex = 14
        Me.RefLabel.Text = "Reference number"
        Me.RefLabel.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 6
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(170, 217)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "ClaimReq"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(134, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 15
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(41, 217)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(81, 13)
        Me.DmsLabel3.TabIndex = 16
        Me.DmsLabel3.Text = "Total Claim Value"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DealerNameTextBox
        '
        Me.DealerNameTextBox.Amc = 7
        Me.DealerNameTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DealerNameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DealerNameTextBox.IsSage = False
        Me.DealerNameTextBox.Location = New System.Drawing.Point(170, 263)
        Me.DealerNameTextBox.MultiLine = False
        Me.DealerNameTextBox.MultiLineSeperator = "ü"
        Me.DealerNameTextBox.Name = "DealerNameTextBox"
        Me.DealerNameTextBox.Password = False
        Me.DealerNameTextBox.RecordName = "ClaimReq"
        Me.DealerNameTextBox.SelectionStart = CType(0, Object)
        Me.DealerNameTextBox.Size = New System.Drawing.Size(134, 24)
        Me.DealerNameTextBox.Svmc = 0
        Me.DealerNameTextBox.TabIndex = 17
        Me.DealerNameTextBox.Type = DorleVo.DmsTextBox.DataType.String
        Me.DealerNameTextBox.Vmc = 0
        '
        'DealerNameLabel
        '
        Me.DealerNameLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DealerNameLabel.ImageAlign = Nothing
        Me.DealerNameLabel.Location = New System.Drawing.Point(41, 263)
        Me.DealerNameLabel.Name = "DealerNameLabel"
        Me.DealerNameLabel.Size = New System.Drawing.Size(117, 13)
        Me.DealerNameLabel.TabIndex = 18
        Me.DealerNameLabel.Text = "Customer / Dealer Name"
        Me.DealerNameLabel.TextAlign = Nothing
        '
        'frmCreateWarrantyClaim
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.DealerNameLabel)
        Me.Controls.Add(Me.DealerNameTextBox)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.RefLabel)
        Me.Controls.Add(Me.RefTextBox)
        Me.Controls.Add(Me.CreateClaimButton)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.VrmCheckButton)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RegTextBox)
        Me.Name = "frmCreateWarrantyClaim"
        Me.Text = "Create Warranty Claim"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.RegTextBox, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.VrmCheckButton, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.CreateClaimButton, 0)
        Me.Controls.SetChildIndex(Me.RefTextBox, 0)
        Me.Controls.SetChildIndex(Me.RefLabel, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DealerNameTextBox, 0)
        Me.Controls.SetChildIndex(Me.DealerNameLabel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RegTextBox As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents VrmCheckButton As DorleVo.DmsButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents CreateClaimButton As DorleVo.DmsButton
    Friend WithEvents RefTextBox As DorleVo.DmsTextBox
    Friend WithEvents RefLabel As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DealerNameTextBox As DorleVo.DmsTextBox
    Friend WithEvents DealerNameLabel As DorleVo.DmsLabel
End Class
