Partial Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiry))
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(578, 150)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.RecordName = "Enquiry"
        Me.DmsTextBox32.SelectionStart = CType(0, Short)
        Me.DmsTextBox32.Size = New System.Drawing.Size(74, 27)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 148
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.Cur
        Me.DmsTextBox32.Vmc = 5
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(476, 122)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(24, 13)
        Me.DmsLabel5.TabIndex = 145
        Me.DmsLabel5.Text = "Type"
        Me.DmsLabel5.TextAlign = "MiddleLeft"
        Me.DmsLabel6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsLabel6.Appearance.Options.UseBackColor = True
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(476, 155)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(83, 13)
        Me.DmsLabel6.TabIndex = 146
        Me.DmsLabel6.Text = "Monthly Payment"
        Me.DmsLabel6.TextAlign = "MiddleLeft"
        Me.DmsTextBox29.Amc = 118
        Me.DmsTextBox29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.Appearance.Options.UseFont = True
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.Enabled = False
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(577, 84)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.RecordName = "Enquiry"
        Me.DmsTextBox29.SelectionStart = CType(0, Short)
        Me.DmsTextBox29.Size = New System.Drawing.Size(74, 27)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 144
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.Cur
        Me.DmsTextBox29.Vmc = 3
        Me.DmsTextBox28.Amc = 118
        Me.DmsTextBox28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.Appearance.Options.UseFont = True
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.Enabled = False
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(577, 18)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.RecordName = "Enquiry"
        Me.DmsTextBox28.SelectionStart = CType(0, Short)
        Me.DmsTextBox28.Size = New System.Drawing.Size(74, 27)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 143
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.Cur
        Me.DmsTextBox28.Vmc = 1
        Me.DmsTextBox1.Amc = 118
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(577, 51)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Enquiry"
        Me.DmsTextBox1.SelectionStart = CType(0, Short)
        Me.DmsTextBox1.Size = New System.Drawing.Size(74, 27)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 142
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Cur
        Me.DmsTextBox1.Vmc = 2
        Me.DmsLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(476, 85)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(90, 26)
        Me.DmsLabel1.TabIndex = 140
        Me.DmsLabel1.Text = "Monthly Finance Price"
        Me.DmsLabel1.TextAlign = "MiddleRight"
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(476, 23)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(57, 13)
        Me.DmsLabel2.TabIndex = 136
        Me.DmsLabel2.Text = "Price to Pay"
        Me.DmsLabel2.TextAlign = "MiddleLeft"
        Me.DmsLabel3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsLabel3.Appearance.Options.UseBackColor = True
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(476, 56)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(72, 13)
        Me.DmsLabel3.TabIndex = 137
        Me.DmsLabel3.Text = "Annual Mileage"
        Me.DmsLabel3.TextAlign = "MiddleLeft"
        Me.pnlPxQuick.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlPxQuick.AutoSize = True
        Me.pnlPxQuick.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pnlPxQuick.Location = New System.Drawing.Point(1, 296)
        Me.pnlPxQuick.Name = "pnlPxQuick"
        Me.pnlPxQuick.Size = New System.Drawing.Size(4, 4)
        Me.pnlPxQuick.TabIndex = 125
        Me.btnViewCustomer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewCustomer.Appearance.Options.UseFont = True
        Me.btnViewCustomer.Appearance.Options.UseForeColor = True
        Me.btnViewCustomer.DefaultButton = False
        Me.btnViewCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewCustomer.Location = New System.Drawing.Point(263, 180)
        Me.btnViewCustomer.Name = "btnViewCustomer"
        Me.btnViewCustomer.Size = New System.Drawing.Size(56, 24)
        Me.btnViewCustomer.TabIndex = 12
        Me.btnViewCustomer.Text = "View"
        Me.btnViewCustomer.UseVisualStyleBackColor = False
        Me.DmsTextBox8.Amc = 4
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(119, 122)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Customer"
        Me.DmsTextBox8.SelectionStart = CType(0, Short)
        Me.DmsTextBox8.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 16
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox7.Amc = 3
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(119, 93)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Customer"
        Me.DmsTextBox7.SelectionStart = CType(0, Short)
        Me.DmsTextBox7.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox7.Svmc = 1
        Me.DmsTextBox7.TabIndex = 14
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox7.Vmc = 1
        Me.DmsTextBox6.Amc = 2
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(119, 64)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Customer"
        Me.DmsTextBox6.SelectionStart = CType(0, Short)
        Me.DmsTextBox6.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 13
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox6.Vmc = 0
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 2
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = New String() {"Private", "Business"}
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Enquiry"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(119, 180)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(136, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 11
        Me.DmsLookup2.Value = New String() {"1", "2"}
        Me.DmsLookup2.Vmc = 0
        Me.DmsTextBox4.Amc = 1
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(119, 32)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Customer"
        Me.DmsTextBox4.SelectionStart = CType(0, Short)
        Me.DmsTextBox4.Size = New System.Drawing.Size(200, 27)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 10
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox4.Vmc = 0
        Me.btnSendSms.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendSms.Appearance.Options.UseFont = True
        Me.btnSendSms.DefaultButton = False
        Me.btnSendSms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendSms.Location = New System.Drawing.Point(239, 93)
        Me.btnSendSms.Name = "btnSendSms"
        Me.btnSendSms.Size = New System.Drawing.Size(80, 24)
        Me.btnSendSms.TabIndex = 15
        Me.btnSendSms.Text = "Send SMS"
        Me.btnSendSms.UseVisualStyleBackColor = False
        Me.DmsGdpr1.DmsDataControl = Nothing
        Me.DmsGdpr1.DmsRecordName = "PersonalRec"
        Me.DmsGdpr1.gdprReadOnly = True
        Me.DmsGdpr1.Location = New System.Drawing.Point(7, 29)
        Me.DmsGdpr1.Name = "DmsGdpr1"
        Me.DmsGdpr1.Size = New System.Drawing.Size(322, 190)
        Me.DmsGdpr1.TabIndex = 26
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label41.ImageAlign = Nothing
        Me.Label41.Location = New System.Drawing.Point(23, 157)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(78, 13)
        Me.Label41.TabIndex = 25
        Me.Label41.Text = "Secondary Email"
        Me.Label41.TextAlign = "MiddleRight"
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(332, 151)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(89, 24)
        Me.DmsButton2.TabIndex = 24
        Me.DmsButton2.Text = "Send Email"
        Me.DmsButton2.UseVisualStyleBackColor = False
        Me.DmsTextBox23.Amc = 5
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.Enabled = False
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(119, 151)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.RecordName = "Customer"
        Me.DmsTextBox23.SelectionStart = CType(0, Short)
        Me.DmsTextBox23.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 23
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox23.Vmc = 0
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(38, 126)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Primary Email"
        Me.Label10.TextAlign = "MiddleRight"
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(22, 188)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Private/Business"
        Me.Label7.TextAlign = "MiddleRight"
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(71, 95)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Mobile"
        Me.Label9.TextAlign = "MiddleRight"
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(51, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Telephone"
        Me.Label8.TextAlign = "MiddleRight"
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(74, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Name"
        Me.Label5.TextAlign = "MiddleRight"
        Me.RibbonControl2.AllowMinimizeRibbon = False
        Me.RibbonControl2.ExpandCollapseItem.Id = 0
        Me.RibbonControl2.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl2.ExpandCollapseItem, Me.RibbonControl2.SearchEditItem, Me.btnRecordContact2, Me.BtnQuote, Me.btnDemandsNeeds2, Me.btnCustomer2, Me.btnCloseLog2, Me.btnCancel2, Me.btnClose, Me.btnRecordTestDrive, Me.btnSendEmail, Me.btnViewVehicle, Me.BtnCIS, Me.BtnSubmitProposal, Me.btnRecommandation})
        Me.RibbonControl2.LargeImages = Me.imgIcons
        Me.RibbonControl2.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl2.MaxItemId = 13
        Me.RibbonControl2.Name = "RibbonControl2"
        Me.RibbonControl2.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage2})
        Me.RibbonControl2.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl2.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl2.ShowToolbarCustomizeItem = False
        Me.RibbonControl2.Size = New System.Drawing.Size(1350, 100)
        Me.RibbonControl2.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl2.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        Me.btnRecordContact2.Caption = "Record Contact"
        Me.btnRecordContact2.CausesValidation = True
        Me.btnRecordContact2.Id = 0
        Me.btnRecordContact2.ImageOptions.Image = CType(resources.GetObject("btnRecordContact2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRecordContact2.ImageOptions.LargeImage = CType(resources.GetObject("btnRecordContact2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRecordContact2.Name = "btnRecordContact2"
        Me.BtnQuote.Caption = "Quotation"
        Me.BtnQuote.CausesValidation = True
        Me.BtnQuote.Id = 1
        Me.BtnQuote.ImageOptions.Image = CType(resources.GetObject("BtnQuote.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnQuote.ImageOptions.LargeImage = CType(resources.GetObject("BtnQuote.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnQuote.Name = "BtnQuote"
        Me.btnDemandsNeeds2.Caption = "Demands && Needs"
        Me.btnDemandsNeeds2.CausesValidation = True
        Me.btnDemandsNeeds2.Id = 2
        Me.btnDemandsNeeds2.ImageOptions.Image = CType(resources.GetObject("btnDemandsNeeds2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDemandsNeeds2.ImageOptions.LargeImage = CType(resources.GetObject("btnDemandsNeeds2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDemandsNeeds2.Name = "btnDemandsNeeds2"
        Me.btnCustomer2.Caption = "Customer"
        Me.btnCustomer2.CausesValidation = True
        Me.btnCustomer2.Id = 3
        Me.btnCustomer2.ImageOptions.Image = CType(resources.GetObject("btnCustomer2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCustomer2.ImageOptions.LargeImage = CType(resources.GetObject("btnCustomer2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCustomer2.Name = "btnCustomer2"
        Me.btnCloseLog2.Caption = "Close Log"
        Me.btnCloseLog2.CausesValidation = True
        Me.btnCloseLog2.Id = 4
        Me.btnCloseLog2.ImageOptions.Image = CType(resources.GetObject("btnCloseLog2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCloseLog2.ImageOptions.LargeImage = CType(resources.GetObject("btnCloseLog2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCloseLog2.Name = "btnCloseLog2"
        Me.btnCancel2.Caption = "Cancel"
        Me.btnCancel2.CausesValidation = True
        Me.btnCancel2.Id = 5
        Me.btnCancel2.ImageOptions.Image = CType(resources.GetObject("btnCancel2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCancel2.ImageOptions.LargeImage = CType(resources.GetObject("btnCancel2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCancel2.Name = "btnCancel2"
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 6
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.Name = "btnClose"
        Me.btnRecordTestDrive.Caption = "Record Test Drive"
        Me.btnRecordTestDrive.CausesValidation = True
        Me.btnRecordTestDrive.Id = 7
        Me.btnRecordTestDrive.ImageOptions.Image = CType(resources.GetObject("btnRecordTestDrive.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRecordTestDrive.ImageOptions.LargeImage = CType(resources.GetObject("btnRecordTestDrive.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRecordTestDrive.Name = "btnRecordTestDrive"
        Me.btnSendEmail.Caption = "Send Email"
        Me.btnSendEmail.CausesValidation = True
        Me.btnSendEmail.Id = 8
        Me.btnSendEmail.ImageOptions.Image = CType(resources.GetObject("btnSendEmail.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSendEmail.ImageOptions.LargeImage = CType(resources.GetObject("btnSendEmail.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSendEmail.Name = "btnSendEmail"
        Me.btnViewVehicle.Caption = "Vehicle"
        Me.btnViewVehicle.CausesValidation = True
        Me.btnViewVehicle.Enabled = False
        Me.btnViewVehicle.Id = 9
        Me.btnViewVehicle.ImageOptions.Image = CType(resources.GetObject("btnViewVehicle.ImageOptions.Image"), System.Drawing.Image)
        Me.btnViewVehicle.ImageOptions.LargeImage = CType(resources.GetObject("btnViewVehicle.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnViewVehicle.Name = "btnViewVehicle"
        Me.BtnCIS.Caption = "Information Sheet"
        Me.BtnCIS.CausesValidation = True
        Me.BtnCIS.Id = 10
        Me.BtnCIS.ImageOptions.Image = CType(resources.GetObject("BtnCIS.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnCIS.ImageOptions.LargeImage = CType(resources.GetObject("BtnCIS.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnCIS.Name = "BtnCIS"
        Me.BtnCIS.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.BtnSubmitProposal.Caption = "Finance Proposal"
        Me.BtnSubmitProposal.CausesValidation = True
        Me.BtnSubmitProposal.Id = 11
        Me.BtnSubmitProposal.ImageOptions.Image = CType(resources.GetObject("BtnSubmitProposal.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSubmitProposal.ImageOptions.LargeImage = CType(resources.GetObject("BtnSubmitProposal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnSubmitProposal.Name = "BtnSubmitProposal"
        Me.BtnSubmitProposal.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.btnRecommandation.Caption = "Recommendation"
        Me.btnRecommandation.CausesValidation = True
        Me.btnRecommandation.Id = 12
        Me.btnRecommandation.ImageOptions.Image = CType(resources.GetObject("btnRecommandation.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRecommandation.ImageOptions.LargeImage = CType(resources.GetObject("btnRecommandation.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRecommandation.Name = "btnRecommandation"
        Me.btnRecommandation.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup5, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnRecordContact2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnRecordTestDrive)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSendEmail)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnDemandsNeeds2)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BtnCIS)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnRecommandation)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BtnSubmitProposal)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BtnQuote)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnCustomer2)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnViewVehicle)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "View"
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCloseLog2)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCancel2)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Actions"
        Me.GroupControl1.Controls.Add(Me.Label41)
        Me.GroupControl1.Controls.Add(Me.DmsButton2)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox23)
        Me.GroupControl1.Controls.Add(Me.btnSendSms)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox4)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.DmsLookup2)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox6)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox7)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox8)
        Me.GroupControl1.Controls.Add(Me.btnViewCustomer)
        Me.GroupControl1.Location = New System.Drawing.Point(9, 228)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(437, 229)
        Me.GroupControl1.TabIndex = 27
        Me.GroupControl1.Text = "Customer Details"
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.dmsTxtReef)
        Me.GroupControl2.Controls.Add(Me.txtEnquiryNo)
        Me.GroupControl2.Controls.Add(Me.lblReef)
        Me.GroupControl2.Controls.Add(Me.Label1)
        Me.GroupControl2.Controls.Add(Me.Label22)
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.btnChangeSalesman)
        Me.GroupControl2.Controls.Add(Me.Label4)
        Me.GroupControl2.Controls.Add(Me.LkpEnquiryType)
        Me.GroupControl2.Controls.Add(Me.Label3)
        Me.GroupControl2.Controls.Add(Me.Label24)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl2.Controls.Add(Me.LkpEnquirySubSource)
        Me.GroupControl2.Controls.Add(Me.LkpEnquirySource)
        Me.GroupControl2.Controls.Add(Me.Label23)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox3)
        Me.GroupControl2.Controls.Add(Me.DmsLookup6)
        Me.GroupControl2.Controls.Add(Me.Label6)
        Me.GroupControl2.Controls.Add(Me.txtSalesman)
        Me.GroupControl2.Location = New System.Drawing.Point(9, 102)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1332, 116)
        Me.GroupControl2.TabIndex = 28
        Me.GroupControl2.Text = "General Details"
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox27)
        Me.GroupControl3.Location = New System.Drawing.Point(799, 228)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(542, 229)
        Me.GroupControl3.TabIndex = 30
        Me.GroupControl3.Text = "Reason for enquiry"
        Me.DmsTextBox27.Amc = 115
        Me.DmsTextBox27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(16, 33)
        Me.DmsTextBox27.MultiLine = True
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.RecordName = "Enquiry"
        Me.DmsTextBox27.SelectionStart = CType(0, Short)
        Me.DmsTextBox27.Size = New System.Drawing.Size(512, 175)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 0
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox27.Vmc = 0
        Me.GroupControl4.Controls.Add(Me.DmsGdpr1)
        Me.GroupControl4.Location = New System.Drawing.Point(456, 228)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(332, 229)
        Me.GroupControl4.TabIndex = 32
        Me.GroupControl4.Text = "GDPR Settings"
        Me.DmsCheckBox3.Amc = 133
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = False
        Me.DmsCheckBox3.FlatStyle = Nothing
        Me.DmsCheckBox3.Location = New System.Drawing.Point(12, 10)
        Me.DmsCheckBox3.MenuManager = Me.RibbonControl2
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Initial Disclosure Complete ?"
        Me.DmsCheckBox3.RecordName = "Enquiry"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(232, 20)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 178
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 3
        Me.DmsCheckBox4.Amc = 133
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = False
        Me.DmsCheckBox4.FlatStyle = Nothing
        Me.DmsCheckBox4.Location = New System.Drawing.Point(11, 40)
        Me.DmsCheckBox4.MenuManager = Me.RibbonControl2
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Demands and Needs Complete ?"
        Me.DmsCheckBox4.RecordName = "Enquiry"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(232, 20)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 179
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 4
        Me.DmsCheckBox5.Amc = 133
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = False
        Me.DmsCheckBox5.FlatStyle = Nothing
        Me.DmsCheckBox5.Location = New System.Drawing.Point(11, 68)
        Me.DmsCheckBox5.MenuManager = Me.RibbonControl2
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Open for GAP ?"
        Me.DmsCheckBox5.RecordName = "Enquiry"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(232, 20)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 180
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 6
        Me.DmsTextBox45.Amc = 133
        Me.DmsTextBox45.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox45.Appearance.Options.UseFont = True
        Me.DmsTextBox45.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox45.DmsDataControl = Nothing
        Me.DmsTextBox45.Enabled = False
        Me.DmsTextBox45.IsModified = False
        Me.DmsTextBox45.IsSage = False
        Me.DmsTextBox45.Location = New System.Drawing.Point(105, 100)
        Me.DmsTextBox45.MultiLine = True
        Me.DmsTextBox45.MultiLineSeperator = "ü"
        Me.DmsTextBox45.Name = "DmsTextBox45"
        Me.DmsTextBox45.Password = False
        Me.DmsTextBox45.RecordName = "Enquiry"
        Me.DmsTextBox45.SelectionStart = CType(0, Short)
        Me.DmsTextBox45.Size = New System.Drawing.Size(267, 90)
        Me.DmsTextBox45.Svmc = 0
        Me.DmsTextBox45.TabIndex = 182
        Me.DmsTextBox45.Type = DorleVo.DmsTextBox.DataType.Str
        Me.DmsTextBox45.Vmc = 5
        Me.DmsLabel12.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsLabel12.Appearance.Options.UseBackColor = True
        Me.DmsLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel12.ImageAlign = Nothing
        Me.DmsLabel12.Location = New System.Drawing.Point(20, 101)
        Me.DmsLabel12.Name = "DmsLabel12"
        Me.DmsLabel12.Size = New System.Drawing.Size(84, 13)
        Me.DmsLabel12.TabIndex = 181
        Me.DmsLabel12.Text = "Notes"
        Me.DmsLabel12.TextAlign = "MiddleLeft"
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 693)
        Me.Controls.Add(Me.pnlPxQuick)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.RibbonControl2)
        Me.Controls.Add(Me.TabControl2)
        Me.IconOptions.Icon = CType(resources.GetObject("frmEnquiry.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmEnquiry"
        Me.Text = "Sales Enquiry"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl2, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl2, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl2, 0)
        Me.Controls.SetChildIndex(Me.GroupControl3, 0)
        Me.Controls.SetChildIndex(Me.GroupControl4, 0)
        Me.Controls.SetChildIndex(Me.pnlPxQuick, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.tbHistory.ResumeLayout(False)
        Me.tabVehicleRequired.ResumeLayout(False)
        Me.tabVehicleRequired.PerformLayout()
        Me.tabInformation.ResumeLayout(False)
        Me.tabInformation.PerformLayout()
        CType(Me.cbMotability.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPx.ResumeLayout(False)
        CType(Me.TabPartEx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPartEx.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.tabCallHistory.ResumeLayout(False)
        Me.tbpFinance.ResumeLayout(False)
        Me.tbpFinance.PerformLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlPxQuick, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
