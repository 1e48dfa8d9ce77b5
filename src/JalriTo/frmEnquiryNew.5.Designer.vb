Partial Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.btnCloseLog.ImageOptions.LargeImageIndex = 21
        Me.btnCloseLog.Name = "btnCloseLog"
        ToolTipTitleItem1.Text = "Close an Enquiry Log "
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "This option allows an Enquiry to be formally closed - ie when a Sale has been mad" &
    "e or is Lost."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCloseLog.SuperTip = SuperToolTip1
        Me.btnQuotation.Caption = "Quotation"
        Me.btnQuotation.Id = 2
        Me.btnQuotation.ImageOptions.LargeImageIndex = 8
        Me.btnQuotation.Name = "btnQuotation"
        ToolTipTitleItem2.Text = "Quotation / Order"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Generates a Sales Quotation and allows an Order to be raised."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnQuotation.SuperTip = SuperToolTip2
        Me.btnExit.Caption = "Close"
        Me.btnExit.Id = 3
        Me.btnExit.ImageOptions.LargeImageIndex = 0
        Me.btnExit.Name = "btnExit"
        ToolTipTitleItem3.Text = "Close"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Saves and Exits the Enquiry Log"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnExit.SuperTip = SuperToolTip3
        Me.btnViewCustomer2.Caption = "Customer Details"
        Me.btnViewCustomer2.Id = 4
        Me.btnViewCustomer2.ImageOptions.DisabledLargeImageIndex = 13
        Me.btnViewCustomer2.ImageOptions.LargeImageIndex = 5
        Me.btnViewCustomer2.Name = "btnViewCustomer2"
        ToolTipTitleItem4.Text = "View Customer Details"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Displays and allows the Customer Details to be modified."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnViewCustomer2.SuperTip = SuperToolTip4
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.Description = "Cancel Updates"
        Me.btnCancel.Id = 5
        Me.btnCancel.ImageOptions.LargeImageIndex = 2
        Me.btnCancel.Name = "btnCancel"
        ToolTipTitleItem5.Text = "Cancel"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "This option Cancels all updates made and exits the enquiry"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnCancel.SuperTip = SuperToolTip5
        Me.btnDemandsandNeeds.Caption = "Demands & Needs"
        Me.btnDemandsandNeeds.Id = 6
        Me.btnDemandsandNeeds.ImageOptions.LargeImageIndex = 15
        Me.btnDemandsandNeeds.Name = "btnDemandsandNeeds"
        ToolTipTitleItem6.Text = "Demands and Needs"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Prints Demands and Needs Statement"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btnDemandsandNeeds.SuperTip = SuperToolTip6
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl2.AppearancePage.Header.Options.UseFont = True
        Me.TabControl2.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl2.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl2.Location = New System.Drawing.Point(301, 144)
        Me.TabControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedTabPage = Me.tbHistory
        Me.TabControl2.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.TabControl2.Size = New System.Drawing.Size(1048, 482)
        Me.TabControl2.TabIndex = 28
        Me.TabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabCustomer, Me.tbHistory, Me.tabVehicleRequired, Me.tabPx, Me.tbpFinance, Me.tabInformation, Me.tabCallHistory, Me.TabNotes, Me.tabSalesProcessing})
        '
        'tbHistory
        '
        Me.tbHistory.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbHistory.Appearance.PageClient.Options.UseBackColor = True
        Me.tbHistory.Controls.Add(Me.gridEnquiryHistory)
        Me.tbHistory.Controls.Add(Me.DmsButton1)
        Me.tbHistory.Name = "tbHistory"
        Me.tbHistory.Size = New System.Drawing.Size(1044, 441)
        Me.tbHistory.Text = "History "
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(961, 418)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(80, 24)
        Me.DmsButton1.TabIndex = 57
        Me.DmsButton1.Text = "Detailed"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'tabCustomer
        '
        Me.tabCustomer.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabCustomer.Appearance.PageClient.Options.UseBackColor = True
        Me.tabCustomer.Controls.Add(Me.Label41)
        Me.tabCustomer.Controls.Add(Me.DmsButton2)
        Me.tabCustomer.Controls.Add(Me.DmsTextBox23)
        Me.tabCustomer.Controls.Add(Me.btnSendSms)
        Me.tabCustomer.Controls.Add(Me.Label10)
        Me.tabCustomer.Controls.Add(Me.Label7)
        Me.tabCustomer.Controls.Add(Me.DmsLookup2)
        Me.tabCustomer.Controls.Add(Me.Label9)
        Me.tabCustomer.Controls.Add(Me.DmsTextBox6)
        Me.tabCustomer.Controls.Add(Me.Label8)
        Me.tabCustomer.Controls.Add(Me.DmsTextBox7)
        Me.tabCustomer.Controls.Add(Me.DmsTextBox8)
        Me.tabCustomer.Controls.Add(Me.DmsLabel19)
        Me.tabCustomer.Controls.Add(Me.DmsTextBox46)
        Me.tabCustomer.Name = "tabCustomer"
        Me.tabCustomer.Size = New System.Drawing.Size(1044, 441)
        Me.tabCustomer.Text = "Customer"
        '
        'Label41
        '
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label41.ImageAlign = Nothing
        Me.Label41.Location = New System.Drawing.Point(20, 205)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(78, 13)
        Me.Label41.TabIndex = 38
        Me.Label41.Text = "Secondary Email"
        Me.Label41.TextAlign = "MiddleRight"
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(329, 199)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(89, 24)
        Me.DmsButton2.TabIndex = 37
        Me.DmsButton2.Text = "Send Email"
        Me.DmsButton2.UseVisualStyleBackColor = False
        Me.DmsButton2.Visible = False
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 5
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.Enabled = False
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(116, 199)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "Customer"
        Me.DmsTextBox23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 36
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox23.Vmc = 0
        Me.DmsTextBox23.WordWrap = False
        '
        'btnSendSms
        '
        Me.btnSendSms.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSendSms.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendSms.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSendSms.Appearance.Options.UseBackColor = True
        Me.btnSendSms.Appearance.Options.UseFont = True
        Me.btnSendSms.Appearance.Options.UseForeColor = True
        Me.btnSendSms.DefaultButton = False
        Me.btnSendSms.DmsDataControl = Nothing
        Me.btnSendSms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendSms.Location = New System.Drawing.Point(236, 126)
        Me.btnSendSms.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendSms.Name = "btnSendSms"
        Me.btnSendSms.Size = New System.Drawing.Size(80, 24)
        Me.btnSendSms.TabIndex = 30
        Me.btnSendSms.Text = "Send SMS"
        Me.btnSendSms.UseVisualStyleBackColor = False
        Me.btnSendSms.Visible = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(35, 166)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Primary Email"
        Me.Label10.TextAlign = "MiddleRight"
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(19, 242)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Private/Business"
        Me.Label7.TextAlign = "MiddleRight"
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 2
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = False
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = New String() {"Private", "Business"}
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Enquiry"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(116, 234)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(136, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 26
        Me.DmsLookup2.Value = New String() {"1", "2"}
        Me.DmsLookup2.Vmc = 0
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(68, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Mobile"
        Me.Label9.TextAlign = "MiddleRight"
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 2
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(116, 84)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Customer"
        Me.DmsTextBox6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 28
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(48, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Telephone"
        Me.Label8.TextAlign = "MiddleRight"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 3
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(116, 126)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Customer"
        Me.DmsTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox7.Svmc = 1
        Me.DmsTextBox7.TabIndex = 29
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox7.Vmc = 1
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 4
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(116, 162)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Customer"
        Me.DmsTextBox8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 31
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'DmsLabel19
        '
        Me.DmsLabel19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel19.ImageAlign = Nothing
        Me.DmsLabel19.Location = New System.Drawing.Point(71, 37)
        Me.DmsLabel19.Name = "DmsLabel19"
        Me.DmsLabel19.Size = New System.Drawing.Size(27, 13)
        Me.DmsLabel19.TabIndex = 20
        Me.DmsLabel19.Text = "Name"
        Me.DmsLabel19.TextAlign = "MiddleRight"
        '
        'DmsTextBox46
        '
        Me.DmsTextBox46.AIPrompt = ""
        Me.DmsTextBox46.Amc = 1
        Me.DmsTextBox46.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox46.Appearance.Options.UseFont = True
        Me.DmsTextBox46.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox46.DmsDataControl = Nothing
        Me.DmsTextBox46.Enabled = False
        Me.DmsTextBox46.HintText = ""
        Me.DmsTextBox46.IsModified = False
        Me.DmsTextBox46.IsSage = False
        Me.DmsTextBox46.Location = New System.Drawing.Point(116, 36)
        Me.DmsTextBox46.MultiLine = False
        Me.DmsTextBox46.MultiLineSeperator = "ü"
        Me.DmsTextBox46.Name = "DmsTextBox46"
        Me.DmsTextBox46.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox46.Password = False
        Me.DmsTextBox46.ReadOnly = False
        Me.DmsTextBox46.RecordName = "Customer"
        Me.DmsTextBox46.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox46.SelectionStart = 0
        Me.DmsTextBox46.Size = New System.Drawing.Size(329, 27)
        Me.DmsTextBox46.Svmc = 0
        Me.DmsTextBox46.TabIndex = 19
        Me.DmsTextBox46.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox46.Vmc = 0
        Me.DmsTextBox46.WordWrap = False
        '
        'tabVehicleRequired
        '
        Me.tabVehicleRequired.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabVehicleRequired.Appearance.PageClient.Options.UseBackColor = True
        Me.tabVehicleRequired.Controls.Add(Me.DmsTextBox1)
        Me.tabVehicleRequired.Controls.Add(Me.DmsLabel2)
        Me.tabVehicleRequired.Controls.Add(Me.imgVehicles)
        Me.tabVehicleRequired.Controls.Add(Me.LkpRequiredWarranty)
        Me.tabVehicleRequired.Controls.Add(Me.LblRequiredWarranty)
        Me.tabVehicleRequired.Controls.Add(Me.LkpVehicleType1)
        Me.tabVehicleRequired.Controls.Add(Me.LkpHpiCheck)
        Me.tabVehicleRequired.Controls.Add(Me.LblHpiCheck)
        Me.tabVehicleRequired.Controls.Add(Me.DmsTextBox26)
        Me.tabVehicleRequired.Controls.Add(Me.DmsTextBox25)
        Me.tabVehicleRequired.Controls.Add(Me.Label44)
        Me.tabVehicleRequired.Controls.Add(Me.Label43)
        Me.tabVehicleRequired.Controls.Add(Me.DmsTextBox24)
        Me.tabVehicleRequired.Controls.Add(Me.dmsBtnVehicleRequiredImages)
        Me.tabVehicleRequired.Controls.Add(Me.Label17)
        Me.tabVehicleRequired.Controls.Add(Me.btnPriceList)
        Me.tabVehicleRequired.Controls.Add(Me.DmsTextBox10)
        Me.tabVehicleRequired.Controls.Add(Me.Label15)
        Me.tabVehicleRequired.Controls.Add(Me.Label11)
        Me.tabVehicleRequired.Controls.Add(Me.DmsLookup3)
        Me.tabVehicleRequired.Controls.Add(Me.Label13)
        Me.tabVehicleRequired.Controls.Add(Me.DmsModel1)
        Me.tabVehicleRequired.Controls.Add(Me.Label12)
        Me.tabVehicleRequired.Name = "tabVehicleRequired"
        Me.tabVehicleRequired.Size = New System.Drawing.Size(1044, 441)
        Me.tabVehicleRequired.Text = "Vehicle Required"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 33
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(109, 166)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Enquiry"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(111, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 143
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date_Renamed
        Me.DmsTextBox1.Vmc = 8
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(20, 166)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(72, 13)
        Me.DmsLabel2.TabIndex = 142
        Me.DmsLabel2.Text = "Date Reserved"
        Me.DmsLabel2.TextAlign = "MiddleRight"
        '
        'imgVehicles
        '
        Me.imgVehicles.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.imgVehicles.Location = New System.Drawing.Point(443, 133)
        Me.imgVehicles.Name = "imgVehicles"
        Me.imgVehicles.Size = New System.Drawing.Size(574, 285)
        Me.imgVehicles.TabIndex = 141
        Me.imgVehicles.Text = "ImageSlider1"
        '
        'LkpRequiredWarranty
        '
        Me.LkpRequiredWarranty.AllowCreate = False
        Me.LkpRequiredWarranty.Amc = 132
        Me.LkpRequiredWarranty.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkpRequiredWarranty.Appearance.Options.UseFont = True
        Me.LkpRequiredWarranty.CacheResults = False
        Me.LkpRequiredWarranty.DefaultValue = "3"
        Me.LkpRequiredWarranty.Description = New String() {"Extended", "Network Q", "Not Applicable"}
        Me.LkpRequiredWarranty.DmsDataControl = Nothing
        Me.LkpRequiredWarranty.DmsRecordName = "Enquiry"
        Me.LkpRequiredWarranty.IsCompany = False
        Me.LkpRequiredWarranty.Location = New System.Drawing.Point(109, 314)
        Me.LkpRequiredWarranty.LookupAmc = "0"
        Me.LkpRequiredWarranty.LookupData = ""
        Me.LkpRequiredWarranty.LookupFileName = ""
        Me.LkpRequiredWarranty.LookupItemName = Nothing
        Me.LkpRequiredWarranty.Name = "LkpRequiredWarranty"
        Me.LkpRequiredWarranty.Size = New System.Drawing.Size(131, 24)
        Me.LkpRequiredWarranty.Svmc = 0
        Me.LkpRequiredWarranty.TabIndex = 140
        Me.LkpRequiredWarranty.Value = New String() {"1", "2", "3"}
        Me.LkpRequiredWarranty.Visible = False
        Me.LkpRequiredWarranty.Vmc = 0
        '
        'LblRequiredWarranty
        '
        Me.LblRequiredWarranty.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LblRequiredWarranty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblRequiredWarranty.ImageAlign = Nothing
        Me.LblRequiredWarranty.Location = New System.Drawing.Point(39, 312)
        Me.LblRequiredWarranty.Name = "LblRequiredWarranty"
        Me.LblRequiredWarranty.Size = New System.Drawing.Size(64, 26)
        Me.LblRequiredWarranty.TabIndex = 139
        Me.LblRequiredWarranty.Text = "Required Warranty"
        Me.LblRequiredWarranty.TextAlign = "MiddleLeft"
        Me.LblRequiredWarranty.Visible = False
        '
        'LkpVehicleType1
        '
        Me.LkpVehicleType1.AllowCreate = False
        Me.LkpVehicleType1.Amc = 10
        Me.LkpVehicleType1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkpVehicleType1.Appearance.Options.UseFont = True
        Me.LkpVehicleType1.CacheResults = True
        Me.LkpVehicleType1.DefaultValue = ""
        Me.LkpVehicleType1.Description = Nothing
        Me.LkpVehicleType1.DmsDataControl = Nothing
        Me.LkpVehicleType1.DmsRecordName = "Enquiry"
        Me.LkpVehicleType1.Enabled = False
        Me.LkpVehicleType1.IsCompany = False
        Me.LkpVehicleType1.Location = New System.Drawing.Point(109, 196)
        Me.LkpVehicleType1.LookupAmc = "1"
        Me.LkpVehicleType1.LookupData = ""
        Me.LkpVehicleType1.LookupFileName = ""
        Me.LkpVehicleType1.LookupItemName = ""
        Me.LkpVehicleType1.Name = "LkpVehicleType1"
        Me.LkpVehicleType1.Size = New System.Drawing.Size(192, 24)
        Me.LkpVehicleType1.Svmc = 0
        Me.LkpVehicleType1.TabIndex = 138
        Me.LkpVehicleType1.Value = Nothing
        Me.LkpVehicleType1.Vmc = 1
        '
        'LkpHpiCheck
        '
        Me.LkpHpiCheck.AllowCreate = False
        Me.LkpHpiCheck.Amc = 127
        Me.LkpHpiCheck.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkpHpiCheck.Appearance.Options.UseFont = True
        Me.LkpHpiCheck.CacheResults = False
        Me.LkpHpiCheck.DefaultValue = "0"
        Me.LkpHpiCheck.Description = New String() {"Not Applicable", "Clear", "Not Clear"}
        Me.LkpHpiCheck.DmsDataControl = Nothing
        Me.LkpHpiCheck.DmsRecordName = "Enquiry"
        Me.LkpHpiCheck.IsCompany = False
        Me.LkpHpiCheck.Location = New System.Drawing.Point(109, 344)
        Me.LkpHpiCheck.LookupAmc = "0"
        Me.LkpHpiCheck.LookupData = ""
        Me.LkpHpiCheck.LookupFileName = ""
        Me.LkpHpiCheck.LookupItemName = Nothing
        Me.LkpHpiCheck.Name = "LkpHpiCheck"
        Me.LkpHpiCheck.Size = New System.Drawing.Size(131, 24)
        Me.LkpHpiCheck.Svmc = 0
        Me.LkpHpiCheck.TabIndex = 137
        Me.LkpHpiCheck.Value = New String() {"0", "1", "2"}
        Me.LkpHpiCheck.Visible = False
        Me.LkpHpiCheck.Vmc = 0
        '
        'LblHpiCheck
        '
        Me.LblHpiCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblHpiCheck.ImageAlign = Nothing
        Me.LblHpiCheck.Location = New System.Drawing.Point(39, 347)
        Me.LblHpiCheck.Name = "LblHpiCheck"
        Me.LblHpiCheck.Size = New System.Drawing.Size(47, 13)
        Me.LblHpiCheck.TabIndex = 136
        Me.LblHpiCheck.Text = "Hpi Check"
        Me.LblHpiCheck.TextAlign = "MiddleLeft"
        Me.LblHpiCheck.Visible = False
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.AIPrompt = ""
        Me.DmsTextBox26.Amc = 21
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.Enabled = False
        Me.DmsTextBox26.HintText = ""
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(109, 135)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.ReadOnly = False
        Me.DmsTextBox26.RecordName = "Enquiry"
        Me.DmsTextBox26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(111, 24)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 133
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox26.Vmc = 0
        Me.DmsTextBox26.WordWrap = False
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 15
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.Enabled = False
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(109, 98)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "Enquiry"
        Me.DmsTextBox25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(131, 24)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 131
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox25.Vmc = 0
        Me.DmsTextBox25.WordWrap = False
        '
        'Label44
        '
        Me.Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label44.ImageAlign = Nothing
        Me.Label44.Location = New System.Drawing.Point(56, 100)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 13)
        Me.Label44.TabIndex = 132
        Me.Label44.Text = "Reg No"
        Me.Label44.TextAlign = "MiddleRight"
        '
        'Label43
        '
        Me.Label43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label43.ImageAlign = Nothing
        Me.Label43.Location = New System.Drawing.Point(40, 268)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(52, 13)
        Me.Label43.TabIndex = 130
        Me.Label43.Text = "Boat Name"
        Me.Label43.TextAlign = "MiddleRight"
        Me.Label43.Visible = False
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.AIPrompt = ""
        Me.DmsTextBox24.Amc = 100
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.HintText = ""
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(109, 268)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.ReadOnly = False
        Me.DmsTextBox24.RecordName = "Enquiry"
        Me.DmsTextBox24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 129
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox24.Visible = False
        Me.DmsTextBox24.Vmc = 0
        Me.DmsTextBox24.WordWrap = False
        '
        'dmsBtnVehicleRequiredImages
        '
        Me.dmsBtnVehicleRequiredImages.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnVehicleRequiredImages.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnVehicleRequiredImages.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnVehicleRequiredImages.Appearance.Options.UseBackColor = True
        Me.dmsBtnVehicleRequiredImages.Appearance.Options.UseFont = True
        Me.dmsBtnVehicleRequiredImages.Appearance.Options.UseForeColor = True
        Me.dmsBtnVehicleRequiredImages.DefaultButton = False
        Me.dmsBtnVehicleRequiredImages.DmsDataControl = Nothing
        Me.dmsBtnVehicleRequiredImages.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnVehicleRequiredImages.Location = New System.Drawing.Point(237, 133)
        Me.dmsBtnVehicleRequiredImages.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnVehicleRequiredImages.Name = "dmsBtnVehicleRequiredImages"
        Me.dmsBtnVehicleRequiredImages.Size = New System.Drawing.Size(88, 24)
        Me.dmsBtnVehicleRequiredImages.TabIndex = 25
        Me.dmsBtnVehicleRequiredImages.Text = "Images"
        Me.dmsBtnVehicleRequiredImages.UseVisualStyleBackColor = False
        Me.dmsBtnVehicleRequiredImages.Visible = False
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(61, 138)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(31, 13)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Colour"
        Me.Label17.TextAlign = "MiddleRight"
        '
        'btnPriceList
        '
        Me.btnPriceList.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPriceList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPriceList.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPriceList.Appearance.Options.UseBackColor = True
        Me.btnPriceList.Appearance.Options.UseFont = True
        Me.btnPriceList.Appearance.Options.UseForeColor = True
        Me.btnPriceList.DefaultButton = False
        Me.btnPriceList.DmsDataControl = Nothing
        Me.btnPriceList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPriceList.Location = New System.Drawing.Point(595, 62)
        Me.btnPriceList.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPriceList.Name = "btnPriceList"
        Me.btnPriceList.Size = New System.Drawing.Size(88, 24)
        Me.btnPriceList.TabIndex = 27
        Me.btnPriceList.Text = "Price List"
        Me.btnPriceList.UseVisualStyleBackColor = False
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 13
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.Enabled = False
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(109, 29)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Enquiry"
        Me.DmsTextBox10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(111, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 23
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(50, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Stock No"
        Me.Label15.TextAlign = "MiddleRight"
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(31, 198)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Vehicle Type"
        Me.Label11.TextAlign = "MiddleLeft"
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 12
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.CacheResults = False
        Me.DmsLookup3.DefaultValue = ""
        Me.DmsLookup3.Description = New String() {"New", "Used", "Demo"}
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Enquiry"
        Me.DmsLookup3.Enabled = False
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(109, 226)
        Me.DmsLookup3.LookupAmc = "0"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = ""
        Me.DmsLookup3.LookupItemName = Nothing
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(192, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 20
        Me.DmsLookup3.Value = New String() {"1", "2", "3"}
        Me.DmsLookup3.Vmc = 0
        '
        'Label13
        '
        Me.Label13.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Appearance.Options.UseBackColor = True
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(11, 230)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "New/Used/Demo"
        Me.Label13.TextAlign = "MiddleLeft"
        '
        'DmsModel1
        '
        Me.DmsModel1.Amc = 11
        Me.DmsModel1.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel1.Boat = False
        Me.DmsModel1.Caravan = False
        Me.DmsModel1.DmsDataControl = Nothing
        Me.DmsModel1.Location = New System.Drawing.Point(109, 68)
        Me.DmsModel1.MultiValued = True
        Me.DmsModel1.Name = "DmsModel1"
        Me.DmsModel1.PriceListOnly = False
        Me.DmsModel1.ReadOnly = True
        Me.DmsModel1.RecordName = "Enquiry"
        Me.DmsModel1.Size = New System.Drawing.Size(468, 24)
        Me.DmsModel1.Svmc = 0
        Me.DmsModel1.TabIndex = 22
        Me.DmsModel1.VehicleType = Nothing
        Me.DmsModel1.ViewOnly = True
        Me.DmsModel1.Vmc = 0
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(56, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Vehicle "
        Me.Label12.TextAlign = "MiddleRight"
        '
        'tabPx
        '
        Me.tabPx.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabPx.Appearance.PageClient.Options.UseBackColor = True
        Me.tabPx.Controls.Add(Me.btnMot)
        Me.tabPx.Controls.Add(Me.DmsGroupControl1)
        Me.tabPx.Controls.Add(Me.DmsLabel3)
        Me.tabPx.Controls.Add(Me.DmsLookup9)
        Me.tabPx.Controls.Add(Me.DmsLabel29)
        Me.tabPx.Controls.Add(Me.DmsTextBox47)
        Me.tabPx.Controls.Add(Me.DmsLabel22)
        Me.tabPx.Controls.Add(Me.txtUnderWritten)
        Me.tabPx.Controls.Add(Me.GroupBox3)
        Me.tabPx.Controls.Add(Me.DmsTextBox38)
        Me.tabPx.Controls.Add(Me.Label28)
        Me.tabPx.Controls.Add(Me.Label14)
        Me.tabPx.Controls.Add(Me.txtSettlement)
    End Sub

End Class
