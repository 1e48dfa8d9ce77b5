Partial Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        txtInStock.Size = New System.Drawing.Size(157, 24)
        txtInStock.Svmc = 0
        txtInStock.TabIndex = 88
        txtInStock.Type = DorleVo.DmsTextBox.DataType.Numeric
        txtInStock.Vmc = 0
        txtInStock.WordWrap = False
        '
        'DmsCheckBox2
        '
        DmsCheckBox2.Amc = 47
        DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox2.DmsDataControl = Nothing
        DmsCheckBox2.enabled = True
        DmsCheckBox2.FlatStyle = "Flat"
        DmsCheckBox2.Location = New System.Drawing.Point(476, 191)
        DmsCheckBox2.Name = "DmsCheckBox2"
        DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        DmsCheckBox2.Properties.Caption = "Available for Sale?"
        DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox2.RecordName = "Vehicle"
        DmsCheckBox2.Size = New System.Drawing.Size(160, 19)
        DmsCheckBox2.Svmc = 0
        DmsCheckBox2.TabIndex = 112
        DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        DmsCheckBox2.TextImageRelation = Nothing
        DmsCheckBox2.UseVisualStyleBackColor = False
        DmsCheckBox2.Vmc = 0
        '
        'DmsCheckBox1
        '
        DmsCheckBox1.Amc = 46
        DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox1.DmsDataControl = Nothing
        DmsCheckBox1.enabled = True
        DmsCheckBox1.FlatStyle = "Flat"
        DmsCheckBox1.Location = New System.Drawing.Point(476, 118)
        DmsCheckBox1.Name = "DmsCheckBox1"
        DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        DmsCheckBox1.Properties.Caption = "Advertise on Web Site?"
        DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox1.RecordName = "Vehicle"
        DmsCheckBox1.Size = New System.Drawing.Size(160, 19)
        DmsCheckBox1.Svmc = 0
        DmsCheckBox1.TabIndex = 111
        DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        DmsCheckBox1.TextImageRelation = Nothing
        DmsCheckBox1.UseVisualStyleBackColor = False
        DmsCheckBox1.Vmc = 0
        '
        'DmsTextBox13
        '
        DmsTextBox13.AIPrompt = ""
        DmsTextBox13.Amc = 23
        DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox13.Appearance.Options.UseFont = True
        DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox13.DmsDataControl = Nothing
        DmsTextBox13.Enabled = False
        DmsTextBox13.HintText = ""
        DmsTextBox13.IsModified = False
        DmsTextBox13.IsSage = False
        DmsTextBox13.Location = New System.Drawing.Point(127, 110)
        DmsTextBox13.MultiLine = False
        DmsTextBox13.MultiLineSeperator = "ü"
        DmsTextBox13.Name = "DmsTextBox13"
        DmsTextBox13.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox13.Password = False
        DmsTextBox13.ReadOnly = False
        DmsTextBox13.RecordName = "Vehicle"
        DmsTextBox13.SelectionStart = 0
        DmsTextBox13.Size = New System.Drawing.Size(128, 24)
        DmsTextBox13.Svmc = 0
        DmsTextBox13.TabIndex = 92
        DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Numeric
        DmsTextBox13.Vmc = 0
        DmsTextBox13.WordWrap = False
        '
        'txtSalesOrderDate
        '
        txtSalesOrderDate.AIPrompt = ""
        txtSalesOrderDate.Amc = 17
        txtSalesOrderDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtSalesOrderDate.Appearance.Options.UseFont = True
        txtSalesOrderDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtSalesOrderDate.DmsDataControl = Nothing
        txtSalesOrderDate.Enabled = False
        txtSalesOrderDate.HintText = ""
        txtSalesOrderDate.IsModified = False
        txtSalesOrderDate.IsSage = False
        txtSalesOrderDate.Location = New System.Drawing.Point(127, 46)
        txtSalesOrderDate.MultiLine = False
        txtSalesOrderDate.MultiLineSeperator = "ü"
        txtSalesOrderDate.Name = "txtSalesOrderDate"
        txtSalesOrderDate.Padding = New System.Windows.Forms.Padding(1)
        txtSalesOrderDate.Password = False
        txtSalesOrderDate.ReadOnly = False
        txtSalesOrderDate.RecordName = "Vehicle"
        txtSalesOrderDate.SelectionStart = 0
        txtSalesOrderDate.Size = New System.Drawing.Size(104, 23)
        txtSalesOrderDate.Svmc = 0
        txtSalesOrderDate.TabIndex = 86
        txtSalesOrderDate.Type = DorleVo.DmsTextBox.DataType.Numeric
        txtSalesOrderDate.Vmc = 0
        txtSalesOrderDate.WordWrap = False
        '
        'DmsTextBox12
        '
        DmsTextBox12.AIPrompt = ""
        DmsTextBox12.Amc = 18
        DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox12.Appearance.Options.UseFont = True
        DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox12.DmsDataControl = Nothing
        DmsTextBox12.Enabled = False
        DmsTextBox12.HintText = ""
        DmsTextBox12.IsModified = False
        DmsTextBox12.IsSage = False
        DmsTextBox12.Location = New System.Drawing.Point(127, 78)
        DmsTextBox12.MultiLine = False
        DmsTextBox12.MultiLineSeperator = "ü"
        DmsTextBox12.Name = "DmsTextBox12"
        DmsTextBox12.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox12.Password = False
        DmsTextBox12.ReadOnly = False
        DmsTextBox12.RecordName = "Vehicle"
        DmsTextBox12.SelectionStart = 0
        DmsTextBox12.Size = New System.Drawing.Size(168, 24)
        DmsTextBox12.Svmc = 0
        DmsTextBox12.TabIndex = 90
        DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Text
        DmsTextBox12.Vmc = 1
        DmsTextBox12.WordWrap = False
        '
        'txtInvoiceDate
        '
        txtInvoiceDate.AIPrompt = ""
        txtInvoiceDate.Amc = 25
        txtInvoiceDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtInvoiceDate.Appearance.Options.UseFont = True
        txtInvoiceDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtInvoiceDate.DmsDataControl = Nothing
        txtInvoiceDate.Enabled = False
        txtInvoiceDate.HintText = ""
        txtInvoiceDate.IsModified = False
        txtInvoiceDate.IsSage = False
        txtInvoiceDate.Location = New System.Drawing.Point(127, 142)
        txtInvoiceDate.MultiLine = False
        txtInvoiceDate.MultiLineSeperator = "ü"
        txtInvoiceDate.Name = "txtInvoiceDate"
        txtInvoiceDate.Padding = New System.Windows.Forms.Padding(1)
        txtInvoiceDate.Password = False
        txtInvoiceDate.ReadOnly = False
        txtInvoiceDate.RecordName = "Vehicle"
        txtInvoiceDate.SelectionStart = 0
        txtInvoiceDate.Size = New System.Drawing.Size(128, 24)
        txtInvoiceDate.Svmc = 0
        txtInvoiceDate.TabIndex = 93
        txtInvoiceDate.Type = DorleVo.DmsTextBox.DataType.Numeric
        txtInvoiceDate.Vmc = 0
        txtInvoiceDate.WordWrap = False
        '
        'txtDelivery
        '
        txtDelivery.AIPrompt = ""
        txtDelivery.Amc = 27
        txtDelivery.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtDelivery.Appearance.Options.UseFont = True
        txtDelivery.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtDelivery.DmsDataControl = Nothing
        txtDelivery.Enabled = False
        txtDelivery.HintText = ""
        txtDelivery.IsModified = False
        txtDelivery.IsSage = False
        txtDelivery.Location = New System.Drawing.Point(207, 174)
        txtDelivery.MultiLine = False
        txtDelivery.MultiLineSeperator = "ü"
        txtDelivery.Name = "txtDelivery"
        txtDelivery.Padding = New System.Windows.Forms.Padding(1)
        txtDelivery.Password = False
        txtDelivery.ReadOnly = False
        txtDelivery.RecordName = "Vehicle"
        txtDelivery.SelectionStart = 0
        txtDelivery.Size = New System.Drawing.Size(96, 24)
        txtDelivery.Svmc = 0
        txtDelivery.TabIndex = 96
        txtDelivery.Type = DorleVo.DmsTextBox.DataType.Numeric
        txtDelivery.Vmc = 1
        txtDelivery.WordWrap = False
        '
        'txtCloseDate
        '
        txtCloseDate.AIPrompt = ""
        txtCloseDate.Amc = 29
        txtCloseDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtCloseDate.Appearance.Options.UseFont = True
        txtCloseDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtCloseDate.DmsDataControl = Nothing
        txtCloseDate.Enabled = False
        txtCloseDate.HintText = ""
        txtCloseDate.IsModified = False
        txtCloseDate.IsSage = False
        txtCloseDate.Location = New System.Drawing.Point(127, 238)
        txtCloseDate.MultiLine = False
        txtCloseDate.MultiLineSeperator = "ü"
        txtCloseDate.Name = "txtCloseDate"
        txtCloseDate.Padding = New System.Windows.Forms.Padding(1)
        txtCloseDate.Password = False
        txtCloseDate.ReadOnly = False
        txtCloseDate.RecordName = "Vehicle"
        txtCloseDate.SelectionStart = 0
        txtCloseDate.Size = New System.Drawing.Size(128, 24)
        txtCloseDate.Svmc = 0
        txtCloseDate.TabIndex = 100
        txtCloseDate.Type = DorleVo.DmsTextBox.DataType.Numeric
        txtCloseDate.Vmc = 0
        txtCloseDate.WordWrap = False
        '
        'txtSalesman
        '
        txtSalesman.AIPrompt = ""
        txtSalesman.Amc = 21
        txtSalesman.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtSalesman.Appearance.Options.UseFont = True
        txtSalesman.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtSalesman.DmsDataControl = Nothing
        txtSalesman.HintText = ""
        txtSalesman.IsModified = False
        txtSalesman.IsSage = False
        txtSalesman.Location = New System.Drawing.Point(127, 270)
        txtSalesman.MultiLine = False
        txtSalesman.MultiLineSeperator = "ü"
        txtSalesman.Name = "txtSalesman"
        txtSalesman.Padding = New System.Windows.Forms.Padding(1)
        txtSalesman.Password = False
        txtSalesman.ReadOnly = True
        txtSalesman.RecordName = "Vehicle"
        txtSalesman.SelectionStart = 0
        txtSalesman.Size = New System.Drawing.Size(176, 24)
        txtSalesman.Svmc = 0
        txtSalesman.TabIndex = 103
        txtSalesman.Type = DorleVo.DmsTextBox.DataType.Text
        txtSalesman.Vmc = 0
        txtSalesman.WordWrap = False
        '
        'DmsTextBox17
        '
        DmsTextBox17.AIPrompt = ""
        DmsTextBox17.Amc = 19
        DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox17.Appearance.Options.UseFont = True
        DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox17.DmsDataControl = Nothing
        DmsTextBox17.HintText = ""
        DmsTextBox17.IsModified = False
        DmsTextBox17.IsSage = False
        DmsTextBox17.Location = New System.Drawing.Point(127, 334)
        DmsTextBox17.MultiLine = False
        DmsTextBox17.MultiLineSeperator = "ü"
        DmsTextBox17.Name = "DmsTextBox17"
        DmsTextBox17.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox17.Password = False
        DmsTextBox17.ReadOnly = False
        DmsTextBox17.RecordName = "Vehicle"
        DmsTextBox17.SelectionStart = 0
        DmsTextBox17.Size = New System.Drawing.Size(176, 24)
        DmsTextBox17.Svmc = 0
        DmsTextBox17.TabIndex = 107
        DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Text
        DmsTextBox17.Vmc = 0
        DmsTextBox17.WordWrap = False
        '
        'TabDebtors
        '
        TabDebtors.Appearance.PageClient.BackColor = System.Drawing.Color.White
        TabDebtors.Appearance.PageClient.Options.UseBackColor = True
        TabDebtors.Controls.Add(DmsTextBox66)
        TabDebtors.Controls.Add(Label100)
        TabDebtors.Controls.Add(Label96)
        TabDebtors.Controls.Add(grpReceiptsSubsidies)
        TabDebtors.Controls.Add(Label70)
        TabDebtors.Controls.Add(Label45)
        TabDebtors.Controls.Add(Label44)
        TabDebtors.Controls.Add(Label43)
        TabDebtors.Controls.Add(Label42)
        TabDebtors.Controls.Add(Label14)
        TabDebtors.Controls.Add(Label13)
        TabDebtors.Controls.Add(DmsTextBox44)
        TabDebtors.Controls.Add(DmsTextBox34)
        TabDebtors.Controls.Add(DmsTextBox33)
        TabDebtors.Controls.Add(txtFinCommissionDue)
        TabDebtors.Controls.Add(DmsTextBox31)
        TabDebtors.Controls.Add(DmsTextBox30)
        TabDebtors.Controls.Add(DmsTextBox29)
        TabDebtors.Controls.Add(DmsTextBox28)
        TabDebtors.Name = "TabDebtors"
        TabDebtors.Size = New System.Drawing.Size(1132, 602)
        TabDebtors.Text = "Debtors"
        '
        'DmsTextBox66
        '
        DmsTextBox66.AIPrompt = ""
        DmsTextBox66.Amc = 146
        DmsTextBox66.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox66.Appearance.Options.UseFont = True
        DmsTextBox66.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox66.DmsDataControl = Nothing
        DmsTextBox66.Enabled = False
        DmsTextBox66.HintText = ""
        DmsTextBox66.IsModified = False
        DmsTextBox66.IsSage = False
        DmsTextBox66.Location = New System.Drawing.Point(121, 77)
        DmsTextBox66.MultiLine = False
        DmsTextBox66.MultiLineSeperator = "ü"
        DmsTextBox66.Name = "DmsTextBox66"
        DmsTextBox66.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox66.Password = False
        DmsTextBox66.ReadOnly = False
        DmsTextBox66.RecordName = "Vehicle"
        DmsTextBox66.SelectionStart = 0
        DmsTextBox66.Size = New System.Drawing.Size(104, 24)
        DmsTextBox66.Svmc = 0
        DmsTextBox66.TabIndex = 24
        DmsTextBox66.Type = DorleVo.DmsTextBox.DataType.Currency
        DmsTextBox66.Vmc = 0
        DmsTextBox66.WordWrap = False
        '
        'Label100
        '
        Label100.Appearance.Options.UseTextOptions = True
        Label100.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label100.ImageAlign = Nothing
        Label100.Location = New System.Drawing.Point(23, 77)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(77, 13)
        Label100.TabIndex = 41
        Label100.Text = "Finance Subsidy"
        Label100.TextAlign = Nothing
        '
        'Label96
        '
        Label96.Appearance.Options.UseTextOptions = True
        Label96.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label96.ImageAlign = Nothing
        Label96.Location = New System.Drawing.Point(12, 109)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(88, 13)
        Label96.TabIndex = 40
        Label96.Text = "Receipts Subsidies"
        Label96.TextAlign = Nothing
        '
        'grpReceiptsSubsidies
        '
        grpReceiptsSubsidies.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        grpReceiptsSubsidies.Appearance.Options.UseBackColor = True
        grpReceiptsSubsidies.Controls.Add(tblReceiptsSubsidies)
        grpReceiptsSubsidies.Location = New System.Drawing.Point(435, 109)
        grpReceiptsSubsidies.Name = "grpReceiptsSubsidies"
        grpReceiptsSubsidies.Padding = New System.Windows.Forms.Padding(2)
        grpReceiptsSubsidies.Size = New System.Drawing.Size(328, 128)
        grpReceiptsSubsidies.TabIndex = 39
        grpReceiptsSubsidies.Text = "Receipts Subsidies"
        grpReceiptsSubsidies.Visible = False
        '
        'tblReceiptsSubsidies
        '
        tblReceiptsSubsidies.AllowManualSort = False
        tblReceiptsSubsidies.AllowMultiSelect = False
        tblReceiptsSubsidies.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tblReceiptsSubsidies.Appearance.Options.UseFont = True
        tblReceiptsSubsidies.Backcolor = Nothing
        tblReceiptsSubsidies.CacheResults = False
        tblReceiptsSubsidies.Checked = False
        tblReceiptsSubsidies.Cols = 0
        tblReceiptsSubsidies.ColumnAutoSize = True
        tblReceiptsSubsidies.DmsDataControl = Nothing
        tblReceiptsSubsidies.Dock = System.Windows.Forms.DockStyle.Fill
        tblReceiptsSubsidies.Location = New System.Drawing.Point(4, 23)
        tblReceiptsSubsidies.Name = "tblReceiptsSubsidies"
        tblReceiptsSubsidies.NoRefresh = False
        tblReceiptsSubsidies.Size = New System.Drawing.Size(320, 101)
        tblReceiptsSubsidies.TabIndex = 0
        tblReceiptsSubsidies.TableStyle = DorleVo.DmsTable.Style.Outlook
        '
        'Label70
        '
        Label70.Appearance.Options.UseTextOptions = True
        Label70.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label70.ImageAlign = Nothing
        Label70.Location = New System.Drawing.Point(41, 205)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(59, 13)
        Label70.TabIndex = 38
        Label70.Text = "Amount Due"
        Label70.TextAlign = Nothing
        '
        'Label45
        '
        Label45.Appearance.Options.UseTextOptions = True
        Label45.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label45.ImageAlign = Nothing
        Label45.Location = New System.Drawing.Point(22, 269)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(78, 13)
        Label45.TabIndex = 34
        Label45.Text = "Commission Paid"
        Label45.TextAlign = Nothing
        '
        'Label44
        '
        Label44.Appearance.Options.UseTextOptions = True
        Label44.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label44.ImageAlign = Nothing
        Label44.Location = New System.Drawing.Point(23, 237)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(77, 13)
        Label44.TabIndex = 31
        Label44.Text = "Commission Due"
        Label44.TextAlign = Nothing
        '
        'Label43
        '
        Label43.Appearance.Options.UseTextOptions = True
        Label43.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label43.ImageAlign = Nothing
        Label43.Location = New System.Drawing.Point(39, 173)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(61, 13)
        Label43.TabIndex = 28
        Label43.Text = "Paid To Date"
        Label43.TextAlign = Nothing
        '
        'Label42
        '
        Label42.Appearance.Options.UseTextOptions = True
        Label42.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label42.ImageAlign = Nothing
        Label42.Location = New System.Drawing.Point(35, 141)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(65, 13)
        Label42.TabIndex = 26
        Label42.Text = "Total Debtors"
        Label42.TextAlign = Nothing
        '
        'Label14
        '
        Label14.Appearance.Options.UseTextOptions = True
        Label14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label14.ImageAlign = Nothing
        Label14.Location = New System.Drawing.Point(24, 45)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(76, 13)
        Label14.TabIndex = 23
        Label14.Text = "Finance Deposit"
        Label14.TextAlign = Nothing
        '
        'Label13
        '
        Label13.Appearance.Options.UseTextOptions = True
        Label13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label13.ImageAlign = Nothing
        Label13.Location = New System.Drawing.Point(47, 13)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(53, 13)
        Label13.TabIndex = 20
        Label13.Text = "Finance Co"
        Label13.TextAlign = Nothing
        '
        'DmsTextBox44
        '
        DmsTextBox44.AIPrompt = ""
        DmsTextBox44.Amc = 141
        DmsTextBox44.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox44.Appearance.Options.UseFont = True
        DmsTextBox44.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox44.DmsDataControl = Nothing
        DmsTextBox44.Enabled = False
        DmsTextBox44.HintText = ""
        DmsTextBox44.IsModified = False
        DmsTextBox44.IsSage = False
        DmsTextBox44.Location = New System.Drawing.Point(121, 109)
        DmsTextBox44.MultiLine = False
        DmsTextBox44.MultiLineSeperator = "ü"
        DmsTextBox44.Name = "DmsTextBox44"
        DmsTextBox44.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox44.Password = False
        DmsTextBox44.ReadOnly = False
        DmsTextBox44.RecordName = "Vehicle"
        DmsTextBox44.SelectionStart = 0
        DmsTextBox44.Size = New System.Drawing.Size(104, 24)
        DmsTextBox44.Svmc = 0
        DmsTextBox44.TabIndex = 25
        DmsTextBox44.Type = DorleVo.DmsTextBox.DataType.Currency
        DmsTextBox44.Vmc = 0
        DmsTextBox44.WordWrap = False
        '
        'DmsTextBox34
        '
        DmsTextBox34.AIPrompt = ""
        DmsTextBox34.Amc = 1
        DmsTextBox34.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox34.Appearance.Options.UseFont = True
        DmsTextBox34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox34.DmsDataControl = Nothing
        DmsTextBox34.Enabled = False
        DmsTextBox34.HintText = ""
        DmsTextBox34.IsModified = False
        DmsTextBox34.IsSage = False
        DmsTextBox34.Location = New System.Drawing.Point(121, 205)
        DmsTextBox34.MultiLine = False
        DmsTextBox34.MultiLineSeperator = "ü"
        DmsTextBox34.Name = "DmsTextBox34"
        DmsTextBox34.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox34.Password = False
        DmsTextBox34.ReadOnly = False
        DmsTextBox34.RecordName = "AmountDue"
        DmsTextBox34.SelectionStart = 0
        DmsTextBox34.Size = New System.Drawing.Size(104, 24)
        DmsTextBox34.Svmc = 0
        DmsTextBox34.TabIndex = 32
        DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.Currency
        DmsTextBox34.Vmc = 0
        DmsTextBox34.WordWrap = False
        '
        'DmsTextBox33
        '
        DmsTextBox33.AIPrompt = ""
        DmsTextBox33.Amc = 79
        DmsTextBox33.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox33.Appearance.Options.UseFont = True
        DmsTextBox33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox33.DmsDataControl = Nothing
        DmsTextBox33.Enabled = False
        DmsTextBox33.HintText = ""
        DmsTextBox33.IsModified = False
        DmsTextBox33.IsSage = False
        DmsTextBox33.Location = New System.Drawing.Point(121, 269)
        DmsTextBox33.MultiLine = False
        DmsTextBox33.MultiLineSeperator = "ü"
        DmsTextBox33.Name = "DmsTextBox33"
        DmsTextBox33.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox33.Password = False
        DmsTextBox33.ReadOnly = False
        DmsTextBox33.RecordName = "Vehicle"
        DmsTextBox33.SelectionStart = 0
        DmsTextBox33.Size = New System.Drawing.Size(104, 24)
        DmsTextBox33.Svmc = 0
        DmsTextBox33.TabIndex = 37
        DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.Currency
        DmsTextBox33.Vmc = 0
        DmsTextBox33.WordWrap = False
        '
        'txtFinCommissionDue
        '
        txtFinCommissionDue.AIPrompt = ""
        txtFinCommissionDue.Amc = 78
        txtFinCommissionDue.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtFinCommissionDue.Appearance.Options.UseFont = True
        txtFinCommissionDue.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtFinCommissionDue.DmsDataControl = Nothing
        txtFinCommissionDue.HintText = ""
        txtFinCommissionDue.IsModified = False
        txtFinCommissionDue.IsSage = False
        txtFinCommissionDue.Location = New System.Drawing.Point(121, 237)
        txtFinCommissionDue.MultiLine = False
        txtFinCommissionDue.MultiLineSeperator = "ü"
        txtFinCommissionDue.Name = "txtFinCommissionDue"
        txtFinCommissionDue.Padding = New System.Windows.Forms.Padding(1)
        txtFinCommissionDue.Password = False
        txtFinCommissionDue.ReadOnly = False
        txtFinCommissionDue.RecordName = "Vehicle"
        txtFinCommissionDue.SelectionStart = 0
        txtFinCommissionDue.Size = New System.Drawing.Size(104, 24)
        txtFinCommissionDue.Svmc = 0
        txtFinCommissionDue.TabIndex = 35
        txtFinCommissionDue.Type = DorleVo.DmsTextBox.DataType.Currency
        txtFinCommissionDue.Vmc = 0
        txtFinCommissionDue.WordWrap = False
        '
        'DmsTextBox31
        '
        DmsTextBox31.AIPrompt = ""
        DmsTextBox31.Amc = 77
        DmsTextBox31.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox31.Appearance.Options.UseFont = True
        DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox31.DmsDataControl = Nothing
        DmsTextBox31.Enabled = False
        DmsTextBox31.HintText = ""
        DmsTextBox31.IsModified = False
        DmsTextBox31.IsSage = False
        DmsTextBox31.Location = New System.Drawing.Point(121, 173)
        DmsTextBox31.MultiLine = False
        DmsTextBox31.MultiLineSeperator = "ü"
        DmsTextBox31.Name = "DmsTextBox31"
        DmsTextBox31.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox31.Password = False
        DmsTextBox31.ReadOnly = False
        DmsTextBox31.RecordName = "Vehicle"
        DmsTextBox31.SelectionStart = 0
        DmsTextBox31.Size = New System.Drawing.Size(104, 24)
        DmsTextBox31.Svmc = 0
        DmsTextBox31.TabIndex = 29
        DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.Currency
        DmsTextBox31.Vmc = 0
        DmsTextBox31.WordWrap = False
        '
        'DmsTextBox30
        '
        DmsTextBox30.AIPrompt = ""
        DmsTextBox30.Amc = 76
        DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox30.Appearance.Options.UseFont = True
        DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox30.DmsDataControl = Nothing
        DmsTextBox30.Enabled = False
        DmsTextBox30.HintText = ""
        DmsTextBox30.IsModified = False
        DmsTextBox30.IsSage = False
        DmsTextBox30.Location = New System.Drawing.Point(121, 141)
        DmsTextBox30.MultiLine = False
        DmsTextBox30.MultiLineSeperator = "ü"
        DmsTextBox30.Name = "DmsTextBox30"
        DmsTextBox30.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox30.Password = False
        DmsTextBox30.ReadOnly = False
        DmsTextBox30.RecordName = "Vehicle"
        DmsTextBox30.SelectionStart = 0
        DmsTextBox30.Size = New System.Drawing.Size(104, 24)
        DmsTextBox30.Svmc = 0
        DmsTextBox30.TabIndex = 27
        DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.Currency
        DmsTextBox30.Vmc = 0
        DmsTextBox30.WordWrap = False
        '
        'DmsTextBox29
        '
        DmsTextBox29.AIPrompt = ""
        DmsTextBox29.Amc = 74
        DmsTextBox29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox29.Appearance.Options.UseFont = True
        DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox29.DmsDataControl = Nothing
        DmsTextBox29.Enabled = False
        DmsTextBox29.HintText = ""
        DmsTextBox29.IsModified = False
        DmsTextBox29.IsSage = False
        DmsTextBox29.Location = New System.Drawing.Point(121, 45)
        DmsTextBox29.MultiLine = False
        DmsTextBox29.MultiLineSeperator = "ü"
        DmsTextBox29.Name = "DmsTextBox29"
        DmsTextBox29.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox29.Password = False
        DmsTextBox29.ReadOnly = False
        DmsTextBox29.RecordName = "Vehicle"
        DmsTextBox29.SelectionStart = 0
        DmsTextBox29.Size = New System.Drawing.Size(104, 24)
        DmsTextBox29.Svmc = 0
        DmsTextBox29.TabIndex = 22
        DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.Currency
        DmsTextBox29.Vmc = 2
        DmsTextBox29.WordWrap = False
        '
        'DmsTextBox28
        '
        DmsTextBox28.AIPrompt = ""
        DmsTextBox28.Amc = 74
        DmsTextBox28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox28.Appearance.Options.UseFont = True
        DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox28.DmsDataControl = Nothing
        DmsTextBox28.Enabled = False
        DmsTextBox28.HintText = ""
        DmsTextBox28.IsModified = False
        DmsTextBox28.IsSage = False
        DmsTextBox28.Location = New System.Drawing.Point(121, 13)
        DmsTextBox28.MultiLine = False
        DmsTextBox28.MultiLineSeperator = "ü"
        DmsTextBox28.Name = "DmsTextBox28"
        DmsTextBox28.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox28.Password = False
        DmsTextBox28.ReadOnly = False
        DmsTextBox28.RecordName = "Vehicle"
        DmsTextBox28.SelectionStart = 0
        DmsTextBox28.Size = New System.Drawing.Size(312, 24)
        DmsTextBox28.Svmc = 0
        DmsTextBox28.TabIndex = 21
        DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.Text
        DmsTextBox28.Vmc = 1
        DmsTextBox28.WordWrap = False
        '
        'TabPdiPrep
        '
        TabPdiPrep.Appearance.PageClient.BackColor = System.Drawing.Color.White
        TabPdiPrep.Appearance.PageClient.Options.UseBackColor = True
        TabPdiPrep.Controls.Add(DmsLabel29)
        TabPdiPrep.Controls.Add(DmsLookup12)
        TabPdiPrep.Controls.Add(GroupBox8)
        TabPdiPrep.Controls.Add(GroupBox6)
        TabPdiPrep.Controls.Add(Label63)
        TabPdiPrep.Controls.Add(DmsLookup2)
        TabPdiPrep.Name = "TabPdiPrep"
        TabPdiPrep.Size = New System.Drawing.Size(1132, 602)
        TabPdiPrep.Text = "PDI/Prep"
        '
        'DmsLabel29
        '
        DmsLabel29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DmsLabel29.ImageAlign = Nothing
        DmsLabel29.Location = New System.Drawing.Point(12, 56)
        DmsLabel29.Name = "DmsLabel29"
        DmsLabel29.Size = New System.Drawing.Size(87, 13)
        DmsLabel29.TabIndex = 22
        DmsLabel29.Text = "Prep Board Status"
        DmsLabel29.TextAlign = Nothing
        '
        'DmsLookup12
        '
        DmsLookup12.AllowCreate = False
        DmsLookup12.Amc = 236
        DmsLookup12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup12.Appearance.Options.UseFont = True
        DmsLookup12.CacheResults = True
        DmsLookup12.DefaultValue = ""
        DmsLookup12.Description = Nothing
        DmsLookup12.DmsDataControl = Nothing
        DmsLookup12.DmsRecordName = "vehicle"
        DmsLookup12.IsCompany = False
        DmsLookup12.Location = New System.Drawing.Point(126, 52)
        DmsLookup12.LookupAmc = "1"
        DmsLookup12.LookupData = ""
        DmsLookup12.LookupFileName = "PROFILE.TABLES"
        DmsLookup12.LookupItemName = "VEHICLE.SALE.PREPARATION"
        DmsLookup12.Name = "DmsLookup12"
        DmsLookup12.Size = New System.Drawing.Size(303, 24)
        DmsLookup12.Svmc = 0
        DmsLookup12.TabIndex = 21
        DmsLookup12.Value = Nothing
        DmsLookup12.Vmc = 1
        '
        'GroupBox8
        '
        GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        GroupBox8.Appearance.Options.UseBackColor = True
        GroupBox8.Controls.Add(frmMotUpdate)
        GroupBox8.Controls.Add(DmsTextBox63)
        GroupBox8.Controls.Add(DmsTextBox62)
        GroupBox8.Controls.Add(Label98)
        GroupBox8.Controls.Add(Label97)
        GroupBox8.Location = New System.Drawing.Point(707, 12)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Padding = New System.Windows.Forms.Padding(2)
        GroupBox8.Size = New System.Drawing.Size(411, 73)
        GroupBox8.TabIndex = 18
        GroupBox8.Text = "Service Dates"
        '
        'frmMotUpdate
        '
        frmMotUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        frmMotUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        frmMotUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        frmMotUpdate.Appearance.Options.UseBackColor = True
        frmMotUpdate.Appearance.Options.UseFont = True
        frmMotUpdate.Appearance.Options.UseForeColor = True
        frmMotUpdate.DefaultButton = False
        frmMotUpdate.DmsDataControl = Nothing
        frmMotUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        frmMotUpdate.Location = New System.Drawing.Point(446, 32)
        frmMotUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        frmMotUpdate.Name = "frmMotUpdate"
        frmMotUpdate.Size = New System.Drawing.Size(51, 23)
        frmMotUpdate.TabIndex = 10
        frmMotUpdate.Text = "Update"
        frmMotUpdate.UseVisualStyleBackColor = False
        '
        'DmsTextBox63
        '
        DmsTextBox63.AIPrompt = ""
        DmsTextBox63.Amc = 142
        DmsTextBox63.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox63.Appearance.Options.UseFont = True
        DmsTextBox63.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox63.DmsDataControl = Nothing
        DmsTextBox63.HintText = ""
        DmsTextBox63.IsModified = False
        DmsTextBox63.IsSage = False
        DmsTextBox63.Location = New System.Drawing.Point(276, 30)
        DmsTextBox63.MultiLine = False
        DmsTextBox63.MultiLineSeperator = "ü"
        DmsTextBox63.Name = "DmsTextBox63"
        DmsTextBox63.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox63.Password = False
        DmsTextBox63.ReadOnly = False
        DmsTextBox63.RecordName = "Vehicle"
        DmsTextBox63.SelectionStart = 0
        DmsTextBox63.Size = New System.Drawing.Size(112, 24)
        DmsTextBox63.Svmc = 0
        DmsTextBox63.TabIndex = 6
        DmsTextBox63.Type = DorleVo.DmsTextBox.DataType.Numeric
        DmsTextBox63.Vmc = 2
        DmsTextBox63.WordWrap = False
        '
        'DmsTextBox62
        '
        DmsTextBox62.AIPrompt = ""
        DmsTextBox62.Amc = 142
        DmsTextBox62.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsTextBox62.Appearance.Options.UseFont = True
        DmsTextBox62.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox62.DmsDataControl = Nothing
        DmsTextBox62.HintText = ""
        DmsTextBox62.IsModified = False
        DmsTextBox62.IsSage = False
        DmsTextBox62.Location = New System.Drawing.Point(81, 31)
        DmsTextBox62.MultiLine = False
        DmsTextBox62.MultiLineSeperator = "ü"
        DmsTextBox62.Name = "DmsTextBox62"
        DmsTextBox62.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox62.Password = False
        DmsTextBox62.ReadOnly = False
        DmsTextBox62.RecordName = "Vehicle"
        DmsTextBox62.SelectionStart = 0
        DmsTextBox62.Size = New System.Drawing.Size(113, 24)
        DmsTextBox62.Svmc = 0
        DmsTextBox62.TabIndex = 5
        DmsTextBox62.Type = DorleVo.DmsTextBox.DataType.Numeric
        DmsTextBox62.Vmc = 1
        DmsTextBox62.WordWrap = False
        '
        'Label98
        '
        Label98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label98.ImageAlign = Nothing
        Label98.Location = New System.Drawing.Point(200, 31)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(70, 13)
        Label98.TabIndex = 1
        Label98.Text = "Next MOT Due"
        Label98.TextAlign = Nothing
        '
        'Label97
        '
        Label97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label97.ImageAlign = Nothing
        Label97.Location = New System.Drawing.Point(14, 31)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(61, 26)
        Label97.TabIndex = 0
        Label97.Text = "Next Service" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Due"
        Label97.TextAlign = Nothing
        '
        'GroupBox6
        '
        GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        GroupBox6.Appearance.Options.UseBackColor = True
        GroupBox6.Controls.Add(btnNonMechPO)
        GroupBox6.Controls.Add(DmsLabel30)
        GroupBox6.Controls.Add(tableJobs)
        GroupBox6.Controls.Add(DmsCheckBox4)
        GroupBox6.Controls.Add(btnNonMechComplete)
        GroupBox6.Controls.Add(btnAddMech)
        GroupBox6.Controls.Add(tableNonMechPrep)
        GroupBox6.Controls.Add(Label85)
        GroupBox6.Controls.Add(Label84)
        GroupBox6.Controls.Add(btnNonMechRequest)
        GroupBox6.Controls.Add(txtEstPrepCost)
        GroupBox6.Controls.Add(tableMechRequirements)
        GroupBox6.Controls.Add(Label11)
        GroupBox6.Location = New System.Drawing.Point(12, 93)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        GroupBox6.Size = New System.Drawing.Size(1106, 437)
        GroupBox6.TabIndex = 17
        GroupBox6.Text = "Sale Preparation"
        '
        'btnNonMechPO
        '
        btnNonMechPO.Appearance.BackColor = System.Drawing.Color.Transparent
        btnNonMechPO.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnNonMechPO.Appearance.ForeColor = System.Drawing.Color.Black
        btnNonMechPO.Appearance.Options.UseBackColor = True
        btnNonMechPO.Appearance.Options.UseFont = True
        btnNonMechPO.Appearance.Options.UseForeColor = True
        btnNonMechPO.DefaultButton = False
        btnNonMechPO.DmsDataControl = Nothing
        btnNonMechPO.Enabled = False
    End Sub

End Class
