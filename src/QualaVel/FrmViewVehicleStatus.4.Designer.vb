Partial Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(67, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 13)
        Me.Label34.TabIndex = 126
        Me.Label34.Text = "Reg No"
        Me.Label34.TextAlign = Nothing
        '
        'txtRegNo
        '
        Me.txtRegNo.AIPrompt = ""
        Me.txtRegNo.Amc = 6
        Me.txtRegNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegNo.Appearance.Options.UseFont = True
        Me.txtRegNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRegNo.DmsDataControl = Nothing
        Me.txtRegNo.HintText = ""
        Me.txtRegNo.IsModified = False
        Me.txtRegNo.IsSage = False
        Me.txtRegNo.Location = New System.Drawing.Point(119, 13)
        Me.txtRegNo.MultiLine = False
        Me.txtRegNo.MultiLineSeperator = "ü"
        Me.txtRegNo.Name = "txtRegNo"
        Me.txtRegNo.Padding = New System.Windows.Forms.Padding(1)
        Me.txtRegNo.Password = False
        Me.txtRegNo.ReadOnly = False
        Me.txtRegNo.RecordName = "Vehicle"
        Me.txtRegNo.SelectionStart = 0
        Me.txtRegNo.Size = New System.Drawing.Size(136, 23)
        Me.txtRegNo.Svmc = 0
        Me.txtRegNo.TabIndex = 125
        Me.txtRegNo.Type = DorleVo.DmsTextBox.DataType.Str
        Me.txtRegNo.Vmc = 0
        Me.txtRegNo.WordWrap = False
        '
        'Label35
        '
        Me.Label35.Appearance.Options.UseTextOptions = True
        Me.Label35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.ImageAlign = Nothing
        Me.Label35.Location = New System.Drawing.Point(57, 43)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 13)
        Me.Label35.TabIndex = 129
        Me.Label35.Text = "Reg Date"
        Me.Label35.TextAlign = Nothing
        '
        'Label12
        '
        Me.Label12.Appearance.Options.UseTextOptions = True
        Me.Label12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(42, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 13)
        Me.Label12.TabIndex = 144
        Me.Label12.Text = "Specification"
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 10
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(119, 226)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "Vehicle"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(204, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 133
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'Label38
        '
        Me.Label38.Appearance.Options.UseTextOptions = True
        Me.Label38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label38.ImageAlign = Nothing
        Me.Label38.Location = New System.Drawing.Point(71, 224)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(31, 13)
        Me.Label38.TabIndex = 138
        Me.Label38.Text = "Colour"
        Me.Label38.TextAlign = Nothing
        '
        'Label39
        '
        Me.Label39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label39.ImageAlign = Nothing
        Me.Label39.Location = New System.Drawing.Point(82, 254)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(20, 13)
        Me.Label39.TabIndex = 141
        Me.Label39.Text = "Trim"
        Me.Label39.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 11
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(119, 254)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Vehicle"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(204, 28)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 136
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 8
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(119, 292)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Vehicle"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(204, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 137
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'Label36
        '
        Me.Label36.Appearance.Options.UseTextOptions = True
        Me.Label36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.ImageAlign = Nothing
        Me.Label36.Location = New System.Drawing.Point(50, 295)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 13)
        Me.Label36.TabIndex = 131
        Me.Label36.Text = "Chassis No"
        Me.Label36.TextAlign = Nothing
        '
        'Label37
        '
        Me.Label37.Appearance.Options.UseTextOptions = True
        Me.Label37.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label37.ImageAlign = Nothing
        Me.Label37.Location = New System.Drawing.Point(54, 323)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 13)
        Me.Label37.TabIndex = 134
        Me.Label37.Text = "Engine No"
        Me.Label37.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 9
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(119, 320)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Vehicle"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(204, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 139
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'TabSalesStatus
        '
        Me.TabSalesStatus.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabSalesStatus.Appearance.PageClient.Options.UseBackColor = True
        Me.TabSalesStatus.Controls.Add(Me.btnChangeSalesperson)
        Me.TabSalesStatus.Controls.Add(Me.DmsGroupControl1)
        Me.TabSalesStatus.Controls.Add(Me.Button2)
        Me.TabSalesStatus.Controls.Add(Me.Button1)
        Me.TabSalesStatus.Controls.Add(Me.DmsLabel17)
        Me.TabSalesStatus.Controls.Add(Me.btnReassignBusinessManager)
        Me.TabSalesStatus.Controls.Add(Me.DmsTextBox84)
        Me.TabSalesStatus.Controls.Add(Me.btnEbay)
        Me.TabSalesStatus.Controls.Add(Me.txtSoldinBranch)
        Me.TabSalesStatus.Controls.Add(Me.lblSoldinBranch)
        Me.TabSalesStatus.Controls.Add(Me.Label86)
        Me.TabSalesStatus.Controls.Add(Me.Label83)
        Me.TabSalesStatus.Controls.Add(Me.Label82)
        Me.TabSalesStatus.Controls.Add(Me.lblInStock)
        Me.TabSalesStatus.Controls.Add(Me.Label17)
        Me.TabSalesStatus.Controls.Add(Me.Label18)
        Me.TabSalesStatus.Controls.Add(Me.Label19)
        Me.TabSalesStatus.Controls.Add(Me.Label20)
        Me.TabSalesStatus.Controls.Add(Me.lblDelivery)
        Me.TabSalesStatus.Controls.Add(Me.lblDealClosed)
        Me.TabSalesStatus.Controls.Add(Me.Label23)
        Me.TabSalesStatus.Controls.Add(Me.Label24)
        Me.TabSalesStatus.Controls.Add(Me.DmsCheckBox3)
        Me.TabSalesStatus.Controls.Add(Me.txtDeliveryTime)
        Me.TabSalesStatus.Controls.Add(Me.DmsTextBox57)
        Me.TabSalesStatus.Controls.Add(Me.DmsTextBox56)
        Me.TabSalesStatus.Controls.Add(Me.DmsTextBox55)
        Me.TabSalesStatus.Controls.Add(Me.txtInStock)
        Me.TabSalesStatus.Controls.Add(Me.DmsCheckBox2)
        Me.TabSalesStatus.Controls.Add(Me.DmsCheckBox1)
        Me.TabSalesStatus.Controls.Add(Me.DmsTextBox13)
        Me.TabSalesStatus.Controls.Add(Me.txtSalesOrderDate)
        Me.TabSalesStatus.Controls.Add(Me.DmsTextBox12)
        Me.TabSalesStatus.Controls.Add(Me.txtInvoiceDate)
        Me.TabSalesStatus.Controls.Add(Me.txtDelivery)
        Me.TabSalesStatus.Controls.Add(Me.txtCloseDate)
        Me.TabSalesStatus.Controls.Add(Me.txtSalesman)
        Me.TabSalesStatus.Controls.Add(Me.DmsTextBox17)
        Me.TabSalesStatus.Name = "TabSalesStatus"
        Me.TabSalesStatus.Size = New System.Drawing.Size(1132, 602)
        Me.TabSalesStatus.Text = "Sales Status"
        '
        'btnChangeSalesperson
        '
        Me.btnChangeSalesperson.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnChangeSalesperson.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnChangeSalesperson.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnChangeSalesperson.Appearance.Options.UseBackColor = True
        Me.btnChangeSalesperson.Appearance.Options.UseBorderColor = True
        Me.btnChangeSalesperson.Appearance.Options.UseForeColor = True
        Me.btnChangeSalesperson.Appearance.Options.UseTextOptions = True
        Me.btnChangeSalesperson.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnChangeSalesperson.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnChangeSalesperson.AppearanceHovered.Options.UseBackColor = True
        Me.btnChangeSalesperson.AppearanceHovered.Options.UseForeColor = True
        Me.btnChangeSalesperson.DefaultButton = False
        Me.btnChangeSalesperson.DmsDataControl = Nothing
        Me.btnChangeSalesperson.Location = New System.Drawing.Point(311, 270)
        Me.btnChangeSalesperson.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnChangeSalesperson.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnChangeSalesperson.Name = "btnChangeSalesperson"
        Me.btnChangeSalesperson.Size = New System.Drawing.Size(29, 23)
        Me.btnChangeSalesperson.TabIndex = 123
        Me.btnChangeSalesperson.Text = "..."
        Me.btnChangeSalesperson.UseVisualStyleBackColor = False
        '
        'DmsGroupControl1
        '
        Me.DmsGroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsGroupControl1.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl1.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl1.Controls.Add(Me.DmsTextBox92)
        Me.DmsGroupControl1.Controls.Add(Me.DmsTextBox91)
        Me.DmsGroupControl1.Controls.Add(Me.DmsTextBox90)
        Me.DmsGroupControl1.Controls.Add(Me.Label28)
        Me.DmsGroupControl1.Controls.Add(Me.Label27)
        Me.DmsGroupControl1.Controls.Add(Me.Label26)
        Me.DmsGroupControl1.Location = New System.Drawing.Point(476, 234)
        Me.DmsGroupControl1.Name = "DmsGroupControl1"
        Me.DmsGroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl1.Size = New System.Drawing.Size(362, 156)
        Me.DmsGroupControl1.TabIndex = 122
        Me.DmsGroupControl1.Text = "Reservation"
        '
        'DmsTextBox92
        '
        Me.DmsTextBox92.AIPrompt = ""
        Me.DmsTextBox92.Amc = 34
        Me.DmsTextBox92.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox92.Appearance.Options.UseFont = True
        Me.DmsTextBox92.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox92.DmsDataControl = Nothing
        Me.DmsTextBox92.Enabled = False
        Me.DmsTextBox92.HintText = ""
        Me.DmsTextBox92.IsModified = False
        Me.DmsTextBox92.IsSage = False
        Me.DmsTextBox92.Location = New System.Drawing.Point(145, 100)
        Me.DmsTextBox92.MultiLine = False
        Me.DmsTextBox92.MultiLineSeperator = "ü"
        Me.DmsTextBox92.Name = "DmsTextBox92"
        Me.DmsTextBox92.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox92.Password = False
        Me.DmsTextBox92.ReadOnly = False
        Me.DmsTextBox92.RecordName = "Vehicle"
        Me.DmsTextBox92.SelectionStart = 0
        Me.DmsTextBox92.Size = New System.Drawing.Size(179, 24)
        Me.DmsTextBox92.Svmc = 0
        Me.DmsTextBox92.TabIndex = 148
        Me.DmsTextBox92.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox92.Vmc = 0
        Me.DmsTextBox92.WordWrap = False
        '
        'DmsTextBox91
        '
        Me.DmsTextBox91.AIPrompt = ""
        Me.DmsTextBox91.Amc = 33
        Me.DmsTextBox91.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox91.Appearance.Options.UseFont = True
        Me.DmsTextBox91.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox91.DmsDataControl = Nothing
        Me.DmsTextBox91.Enabled = False
        Me.DmsTextBox91.HintText = ""
        Me.DmsTextBox91.IsModified = False
        Me.DmsTextBox91.IsSage = False
        Me.DmsTextBox91.Location = New System.Drawing.Point(145, 70)
        Me.DmsTextBox91.MultiLine = False
        Me.DmsTextBox91.MultiLineSeperator = "ü"
        Me.DmsTextBox91.Name = "DmsTextBox91"
        Me.DmsTextBox91.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox91.Password = False
        Me.DmsTextBox91.ReadOnly = False
        Me.DmsTextBox91.RecordName = "Vehicle"
        Me.DmsTextBox91.SelectionStart = 0
        Me.DmsTextBox91.Size = New System.Drawing.Size(110, 24)
        Me.DmsTextBox91.Svmc = 0
        Me.DmsTextBox91.TabIndex = 147
        Me.DmsTextBox91.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox91.Vmc = 0
        Me.DmsTextBox91.WordWrap = False
        '
        'DmsTextBox90
        '
        Me.DmsTextBox90.AIPrompt = ""
        Me.DmsTextBox90.Amc = 32
        Me.DmsTextBox90.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox90.Appearance.Options.UseFont = True
        Me.DmsTextBox90.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox90.DmsDataControl = Nothing
        Me.DmsTextBox90.Enabled = False
        Me.DmsTextBox90.HintText = ""
        Me.DmsTextBox90.IsModified = False
        Me.DmsTextBox90.IsSage = False
        Me.DmsTextBox90.Location = New System.Drawing.Point(145, 40)
        Me.DmsTextBox90.MultiLine = False
        Me.DmsTextBox90.MultiLineSeperator = "ü"
        Me.DmsTextBox90.Name = "DmsTextBox90"
        Me.DmsTextBox90.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox90.Password = False
        Me.DmsTextBox90.ReadOnly = False
        Me.DmsTextBox90.RecordName = "Vehicle"
        Me.DmsTextBox90.SelectionStart = 0
        Me.DmsTextBox90.Size = New System.Drawing.Size(179, 24)
        Me.DmsTextBox90.Svmc = 0
        Me.DmsTextBox90.TabIndex = 146
        Me.DmsTextBox90.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox90.Vmc = 0
        Me.DmsTextBox90.WordWrap = False
        '
        'Label28
        '
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(72, 101)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(65, 13)
        Me.Label28.TabIndex = 144
        Me.Label28.Text = "Reserved For"
        Me.Label28.TextAlign = Nothing
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(110, 71)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 13)
        Me.Label27.TabIndex = 142
        Me.Label27.Text = "Date"
        Me.Label27.TextAlign = Nothing
        '
        'Label26
        '
        Me.Label26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(88, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.TabIndex = 141
        Me.Label26.Text = "Salesman"
        Me.Label26.TextAlign = Nothing
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(860, 78)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 121
        Me.Button2.Text = "Full Report"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(860, 33)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 120
        Me.Button1.Text = "View Unregistered Accessories"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'DmsLabel17
        '
        Me.DmsLabel17.Appearance.Options.UseTextOptions = True
        Me.DmsLabel17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsLabel17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel17.ImageAlign = Nothing
        Me.DmsLabel17.Location = New System.Drawing.Point(25, 366)
        Me.DmsLabel17.Name = "DmsLabel17"
        Me.DmsLabel17.Size = New System.Drawing.Size(86, 13)
        Me.DmsLabel17.TabIndex = 117
        Me.DmsLabel17.Text = "Business Manager"
        Me.DmsLabel17.TextAlign = Nothing
        '
        'btnReassignBusinessManager
        '
        Me.btnReassignBusinessManager.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnReassignBusinessManager.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReassignBusinessManager.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnReassignBusinessManager.Appearance.Options.UseBackColor = True
        Me.btnReassignBusinessManager.Appearance.Options.UseFont = True
        Me.btnReassignBusinessManager.Appearance.Options.UseForeColor = True
        Me.btnReassignBusinessManager.DefaultButton = False
        Me.btnReassignBusinessManager.DmsDataControl = Nothing
        Me.btnReassignBusinessManager.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReassignBusinessManager.Location = New System.Drawing.Point(331, 366)
        Me.btnReassignBusinessManager.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnReassignBusinessManager.Name = "btnReassignBusinessManager"
        Me.btnReassignBusinessManager.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnReassignBusinessManager.Size = New System.Drawing.Size(88, 23)
        Me.btnReassignBusinessManager.TabIndex = 119
        Me.btnReassignBusinessManager.Text = "ReAssign"
        Me.btnReassignBusinessManager.UseVisualStyleBackColor = False
        '
        'DmsTextBox84
        '
        Me.DmsTextBox84.AIPrompt = ""
        Me.DmsTextBox84.Amc = 210
        Me.DmsTextBox84.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox84.Appearance.Options.UseFont = True
        Me.DmsTextBox84.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox84.DmsDataControl = Nothing
        Me.DmsTextBox84.Enabled = False
        Me.DmsTextBox84.HintText = ""
        Me.DmsTextBox84.IsModified = False
        Me.DmsTextBox84.IsSage = False
        Me.DmsTextBox84.Location = New System.Drawing.Point(127, 366)
        Me.DmsTextBox84.MultiLine = False
        Me.DmsTextBox84.MultiLineSeperator = "ü"
        Me.DmsTextBox84.Name = "DmsTextBox84"
        Me.DmsTextBox84.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox84.Password = False
        Me.DmsTextBox84.ReadOnly = False
        Me.DmsTextBox84.RecordName = "Vehicle"
        Me.DmsTextBox84.SelectionStart = 0
        Me.DmsTextBox84.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox84.Svmc = 0
        Me.DmsTextBox84.TabIndex = 118
        Me.DmsTextBox84.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox84.Vmc = 2
        Me.DmsTextBox84.WordWrap = False
        '
        'btnEbay
        '
        Me.btnEbay.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEbay.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEbay.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnEbay.Appearance.Options.UseBackColor = True
        Me.btnEbay.Appearance.Options.UseFont = True
        Me.btnEbay.Appearance.Options.UseForeColor = True
        Me.btnEbay.DefaultButton = False
        Me.btnEbay.DmsDataControl = Nothing
        Me.btnEbay.Enabled = False
        Me.btnEbay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEbay.Location = New System.Drawing.Point(905, 147)
        Me.btnEbay.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEbay.Name = "btnEbay"
        Me.btnEbay.Size = New System.Drawing.Size(36, 23)
        Me.btnEbay.TabIndex = 114
        Me.btnEbay.Text = "Ebay"
        Me.btnEbay.UseVisualStyleBackColor = False
        Me.btnEbay.Visible = False
        '
        'txtSoldinBranch
        '
        Me.txtSoldinBranch.AllowCreate = False
        Me.txtSoldinBranch.Amc = 155
        Me.txtSoldinBranch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSoldinBranch.Appearance.Options.UseFont = True
        Me.txtSoldinBranch.CacheResults = True
        Me.txtSoldinBranch.DefaultValue = Nothing
        Me.txtSoldinBranch.Description = Nothing
        Me.txtSoldinBranch.DmsDataControl = Nothing
        Me.txtSoldinBranch.DmsRecordName = "Vehicle"
        Me.txtSoldinBranch.IsCompany = False
        Me.txtSoldinBranch.Location = New System.Drawing.Point(127, 402)
        Me.txtSoldinBranch.LookupAmc = "1"
        Me.txtSoldinBranch.LookupData = ""
        Me.txtSoldinBranch.LookupFileName = "PARAMETERS"
        Me.txtSoldinBranch.LookupItemName = "BRANCH.LIST"
        Me.txtSoldinBranch.Name = "txtSoldinBranch"
        Me.txtSoldinBranch.Size = New System.Drawing.Size(213, 24)
        Me.txtSoldinBranch.Svmc = 0
        Me.txtSoldinBranch.TabIndex = 102
        Me.txtSoldinBranch.Value = Nothing
        Me.txtSoldinBranch.Vmc = 0
        '
        'lblSoldinBranch
        '
        Me.lblSoldinBranch.Appearance.Options.UseTextOptions = True
        Me.lblSoldinBranch.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSoldinBranch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSoldinBranch.ImageAlign = Nothing
        Me.lblSoldinBranch.Location = New System.Drawing.Point(44, 402)
        Me.lblSoldinBranch.Name = "lblSoldinBranch"
        Me.lblSoldinBranch.Size = New System.Drawing.Size(67, 13)
        Me.lblSoldinBranch.TabIndex = 116
        Me.lblSoldinBranch.Text = "Sold in Branch"
        Me.lblSoldinBranch.TextAlign = Nothing
        '
        'Label86
        '
        Me.Label86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label86.ImageAlign = Nothing
        Me.Label86.Location = New System.Drawing.Point(478, 14)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(162, 13)
        Me.Label86.TabIndex = 115
        Me.Label86.Text = "Sales Order/Vehicle Invoice Notes"
        Me.Label86.TextAlign = Nothing
        '
        'Label83
        '
        Me.Label83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label83.ImageAlign = Nothing
        Me.Label83.Location = New System.Drawing.Point(271, 303)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(12, 13)
        Me.Label83.TabIndex = 113
        Me.Label83.Text = "on"
        Me.Label83.TextAlign = Nothing
        '
        'Label82
        '
        Me.Label82.Appearance.Options.UseTextOptions = True
        Me.Label82.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label82.ImageAlign = Nothing
        Me.Label82.Location = New System.Drawing.Point(49, 303)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(62, 13)
        Me.Label82.TabIndex = 110
        Me.Label82.Text = "Approved By"
        Me.Label82.TextAlign = Nothing
        '
        'lblInStock
        '
        Me.lblInStock.Appearance.Options.UseTextOptions = True
        Me.lblInStock.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInStock.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInStock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInStock.ImageAlign = Nothing
        Me.lblInStock.Location = New System.Drawing.Point(14, 7)
        Me.lblInStock.Name = "lblInStock"
        Me.lblInStock.Size = New System.Drawing.Size(97, 26)
        Me.lblInStock.TabIndex = 77
        Me.lblInStock.Text = "In Stock"
        Me.lblInStock.TextAlign = ""
        '
        'Label17
        '
        Me.Label17.Appearance.Options.UseTextOptions = True
        Me.Label17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(55, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 13)
        Me.Label17.TabIndex = 78
        Me.Label17.Text = "Sales Order"
        Me.Label17.TextAlign = Nothing
        '
        'Label18
        '
        Me.Label18.Appearance.Options.UseTextOptions = True
        Me.Label18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(38, 79)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(73, 13)
        Me.Label18.TabIndex = 79
        Me.Label18.Text = "Sales Category"
        Me.Label18.TextAlign = Nothing
        '
        'Label19
        '
        Me.Label19.Appearance.Options.UseTextOptions = True
        Me.Label19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(41, 110)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 13)
        Me.Label19.TabIndex = 80
        Me.Label19.Text = "PDI Complete?"
        Me.Label19.TextAlign = Nothing
        '
        'Label20
        '
        Me.Label20.Appearance.Options.UseTextOptions = True
        Me.Label20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(36, 142)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 13)
        Me.Label20.TabIndex = 81
        Me.Label20.Text = "Invoice Raised?"
        Me.Label20.TextAlign = Nothing
        '
        'lblDelivery
        '
        Me.lblDelivery.Appearance.Options.UseTextOptions = True
        Me.lblDelivery.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDelivery.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDelivery.ImageAlign = Nothing
        Me.lblDelivery.Location = New System.Drawing.Point(61, 174)
        Me.lblDelivery.Name = "lblDelivery"
        Me.lblDelivery.Size = New System.Drawing.Size(50, 13)
        Me.lblDelivery.TabIndex = 82
        Me.lblDelivery.Text = "Delivered?"
        Me.lblDelivery.TextAlign = Nothing
        '
        'lblDealClosed
        '
        Me.lblDealClosed.Appearance.Options.UseTextOptions = True
        Me.lblDealClosed.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDealClosed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDealClosed.ImageAlign = Nothing
        Me.lblDealClosed.Location = New System.Drawing.Point(50, 238)
        Me.lblDealClosed.Name = "lblDealClosed"
        Me.lblDealClosed.Size = New System.Drawing.Size(61, 13)
        Me.lblDealClosed.TabIndex = 83
        Me.lblDealClosed.Text = "Deal Closed?"
        Me.lblDealClosed.TextAlign = Nothing
        '
        'Label23
        '
        Me.Label23.Appearance.Options.UseTextOptions = True
        Me.Label23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(66, 270)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 84
        Me.Label23.Text = "Salesman"
        Me.Label23.TextAlign = Nothing
        '
        'Label24
        '
        Me.Label24.Appearance.Options.UseTextOptions = True
        Me.Label24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(62, 335)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 85
        Me.Label24.Text = "Customer "
        Me.Label24.TextAlign = Nothing
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 27
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = False
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(12, 209)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Delivery Scheduled ?"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "Vehicle"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(136, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 98
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 2
        '
        'txtDeliveryTime
        '
        Me.txtDeliveryTime.AIPrompt = ""
        Me.txtDeliveryTime.Amc = 27
        Me.txtDeliveryTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeliveryTime.Appearance.Options.UseFont = True
        Me.txtDeliveryTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDeliveryTime.DmsDataControl = Nothing
        Me.txtDeliveryTime.HintText = ""
        Me.txtDeliveryTime.IsModified = False
        Me.txtDeliveryTime.IsSage = False
        Me.txtDeliveryTime.Location = New System.Drawing.Point(127, 174)
        Me.txtDeliveryTime.MultiLine = False
        Me.txtDeliveryTime.MultiLineSeperator = "ü"
        Me.txtDeliveryTime.Name = "txtDeliveryTime"
        Me.txtDeliveryTime.Padding = New System.Windows.Forms.Padding(1)
        Me.txtDeliveryTime.Password = False
        Me.txtDeliveryTime.ReadOnly = False
        Me.txtDeliveryTime.RecordName = "Vehicle"
        Me.txtDeliveryTime.SelectionStart = 0
        Me.txtDeliveryTime.Size = New System.Drawing.Size(72, 24)
        Me.txtDeliveryTime.Svmc = 0
        Me.txtDeliveryTime.TabIndex = 95
        Me.txtDeliveryTime.Type = DorleVo.DmsTextBox.DataType.Time
        Me.txtDeliveryTime.Vmc = 3
        Me.txtDeliveryTime.WordWrap = False
        '
        'DmsTextBox57
        '
        Me.DmsTextBox57.AIPrompt = ""
        Me.DmsTextBox57.Amc = 122
        Me.DmsTextBox57.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox57.Appearance.Options.UseFont = True
        Me.DmsTextBox57.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox57.DmsDataControl = Nothing
        Me.DmsTextBox57.HintText = ""
        Me.DmsTextBox57.IsModified = False
        Me.DmsTextBox57.IsSage = False
        Me.DmsTextBox57.Location = New System.Drawing.Point(476, 33)
        Me.DmsTextBox57.MultiLine = True
        Me.DmsTextBox57.MultiLineSeperator = "ü"
        Me.DmsTextBox57.Name = "DmsTextBox57"
        Me.DmsTextBox57.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox57.Password = False
        Me.DmsTextBox57.ReadOnly = False
        Me.DmsTextBox57.RecordName = "Vehicle"
        Me.DmsTextBox57.SelectionStart = 0
        Me.DmsTextBox57.Size = New System.Drawing.Size(362, 137)
        Me.DmsTextBox57.Svmc = 0
        Me.DmsTextBox57.TabIndex = 109
        Me.DmsTextBox57.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox57.Vmc = 0
        Me.DmsTextBox57.WordWrap = False
        '
        'DmsTextBox56
        '
        Me.DmsTextBox56.AIPrompt = ""
        Me.DmsTextBox56.Amc = 105
        Me.DmsTextBox56.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox56.Appearance.Options.UseFont = True
        Me.DmsTextBox56.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox56.DmsDataControl = Nothing
        Me.DmsTextBox56.Enabled = False
        Me.DmsTextBox56.HintText = ""
        Me.DmsTextBox56.IsModified = False
        Me.DmsTextBox56.IsSage = False
        Me.DmsTextBox56.Location = New System.Drawing.Point(331, 302)
        Me.DmsTextBox56.MultiLine = False
        Me.DmsTextBox56.MultiLineSeperator = "ü"
        Me.DmsTextBox56.Name = "DmsTextBox56"
        Me.DmsTextBox56.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox56.Password = False
        Me.DmsTextBox56.ReadOnly = False
        Me.DmsTextBox56.RecordName = "Vehicle"
        Me.DmsTextBox56.SelectionStart = 0
        Me.DmsTextBox56.Size = New System.Drawing.Size(107, 24)
        Me.DmsTextBox56.Svmc = 0
        Me.DmsTextBox56.TabIndex = 106
        Me.DmsTextBox56.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox56.Vmc = 0
        Me.DmsTextBox56.WordWrap = False
        '
        'DmsTextBox55
        '
        Me.DmsTextBox55.AIPrompt = ""
        Me.DmsTextBox55.Amc = 104
        Me.DmsTextBox55.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox55.Appearance.Options.UseFont = True
        Me.DmsTextBox55.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox55.DmsDataControl = Nothing
        Me.DmsTextBox55.HintText = ""
        Me.DmsTextBox55.IsModified = False
        Me.DmsTextBox55.IsSage = False
        Me.DmsTextBox55.Location = New System.Drawing.Point(127, 302)
        Me.DmsTextBox55.MultiLine = False
        Me.DmsTextBox55.MultiLineSeperator = "ü"
        Me.DmsTextBox55.Name = "DmsTextBox55"
        Me.DmsTextBox55.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox55.Password = False
        Me.DmsTextBox55.ReadOnly = False
        Me.DmsTextBox55.RecordName = "Vehicle"
        Me.DmsTextBox55.SelectionStart = 0
        Me.DmsTextBox55.Size = New System.Drawing.Size(128, 24)
        Me.DmsTextBox55.Svmc = 0
        Me.DmsTextBox55.TabIndex = 105
        Me.DmsTextBox55.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox55.Vmc = 0
        Me.DmsTextBox55.WordWrap = False
        '
        'txtInStock
        '
        Me.txtInStock.AIPrompt = ""
        Me.txtInStock.Amc = 14
        Me.txtInStock.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInStock.Appearance.Options.UseFont = True
        Me.txtInStock.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtInStock.DmsDataControl = Nothing
        Me.txtInStock.Enabled = False
        Me.txtInStock.HintText = ""
        Me.txtInStock.IsModified = False
        Me.txtInStock.IsSage = False
        Me.txtInStock.Location = New System.Drawing.Point(126, 16)
        Me.txtInStock.MultiLine = False
        Me.txtInStock.MultiLineSeperator = "ü"
        Me.txtInStock.Name = "txtInStock"
        Me.txtInStock.Padding = New System.Windows.Forms.Padding(1)
        Me.txtInStock.Password = False
        Me.txtInStock.ReadOnly = False
        Me.txtInStock.RecordName = "Vehicle"
        Me.txtInStock.SelectionStart = 0

    End Sub

End Class
