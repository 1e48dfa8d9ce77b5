Partial Public Class frmBranchSetup
    Inherits TalvoTia.frmDmsBase
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData5 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.btnCreateEnquirySetting.DmsDataControl = Nothing
        Me.btnCreateEnquirySetting.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateEnquirySetting.Location = New System.Drawing.Point(432, 276)
        Me.btnCreateEnquirySetting.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCreateEnquirySetting.Name = "btnCreateEnquirySetting"
        Me.btnCreateEnquirySetting.Size = New System.Drawing.Size(75, 23)
        Me.btnCreateEnquirySetting.TabIndex = 3
        Me.btnCreateEnquirySetting.Text = "Create"
        Me.btnCreateEnquirySetting.UseVisualStyleBackColor = False
        '
        'rptEnquiryManagement
        '
        Me.rptEnquiryManagement.AllowColumnMove = True
        Me.rptEnquiryManagement.AllowSort = False
        Me.rptEnquiryManagement.AllowUpdate = False
        Me.rptEnquiryManagement.AllowUpdateOnBlur = False
        Me.rptEnquiryManagement.AlternatingRows = False
        Me.rptEnquiryManagement.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptEnquiryManagement.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptEnquiryManagement.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptEnquiryManagement.Appearance.Options.UseBorderColor = True
        Me.rptEnquiryManagement.Appearance.Options.UseFont = True
        Me.rptEnquiryManagement.AutoFilter = True
        Me.rptEnquiryManagement.CacheResults = False
        Me.rptEnquiryManagement.CaptionHeight = 0
        Me.rptEnquiryManagement.CollapseColor = System.Drawing.Color.Empty
        Me.rptEnquiryManagement.ComboBoxSource = Nothing
        Me.rptEnquiryManagement.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptEnquiryManagement.DataMember = ""
        Me.rptEnquiryManagement.DataSource = Nothing
        Me.rptEnquiryManagement.DataView = Nothing
        Me.rptEnquiryManagement.DisableDefaultRightClick = False
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = Nothing
        Me.rptEnquiryManagement.DmsDataControl = DmsData1
        Me.rptEnquiryManagement.ExpandColor = System.Drawing.Color.Empty
        Me.rptEnquiryManagement.ExportInProgress = False
        Me.rptEnquiryManagement.FetchRowStyles = False
        Me.rptEnquiryManagement.FilterBar = False
        Me.rptEnquiryManagement.GroupBar = False
        Me.rptEnquiryManagement.GroupByCaption = Nothing
        Me.rptEnquiryManagement.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Left
        Me.rptEnquiryManagement.Heading = Nothing
        Me.rptEnquiryManagement.Location = New System.Drawing.Point(18, 35)
        Me.rptEnquiryManagement.LookupDataSource = Nothing
        Me.rptEnquiryManagement.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.rptEnquiryManagement.MarqueeStyle = Nothing
        Me.rptEnquiryManagement.MultiSelect = False
        Me.rptEnquiryManagement.Name = "rptEnquiryManagement"
        Me.rptEnquiryManagement.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptEnquiryManagement.ScrollTrack = False
        Me.rptEnquiryManagement.ShowSelectedCell = True
        Me.rptEnquiryManagement.Size = New System.Drawing.Size(720, 221)
        Me.rptEnquiryManagement.SourceDataView = Nothing
        Me.rptEnquiryManagement.TabIndex = 0
        Me.rptEnquiryManagement.TimeAwareColouring = False
        Me.rptEnquiryManagement.ToolTipController = Nothing
        Me.rptEnquiryManagement.WrapCellPointer = False
        '
        'tabHouseCharges
        '
        Me.tabHouseCharges.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabHouseCharges.Appearance.PageClient.Options.UseBackColor = True
        Me.tabHouseCharges.Controls.Add(Me.rptSalesCtegories)
        Me.tabHouseCharges.Controls.Add(Me.lblCategories)
        Me.tabHouseCharges.Controls.Add(Me.txtUsedCharge)
        Me.tabHouseCharges.Controls.Add(Me.txtNewCharge)
        Me.tabHouseCharges.Controls.Add(Me.lblUsedCharge)
        Me.tabHouseCharges.Controls.Add(Me.lblNewCharge)
        Me.tabHouseCharges.Controls.Add(Me.btnAddMakeCharge)
        Me.tabHouseCharges.Controls.Add(Me.lblMakeCharges)
        Me.tabHouseCharges.Controls.Add(Me.rptMakeCharges)
        Me.tabHouseCharges.Name = "tabHouseCharges"
        Me.tabHouseCharges.Size = New System.Drawing.Size(1295, 444)
        Me.tabHouseCharges.Text = "House Charges"
        '
        'rptSalesCtegories
        '
        Me.rptSalesCtegories.AllowColumnMove = False
        Me.rptSalesCtegories.AllowSort = False
        Me.rptSalesCtegories.AllowUpdate = True
        Me.rptSalesCtegories.AllowUpdateOnBlur = False
        Me.rptSalesCtegories.AlternatingRows = False
        Me.rptSalesCtegories.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptSalesCtegories.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSalesCtegories.Appearance.Options.UseBorderColor = True
        Me.rptSalesCtegories.Appearance.Options.UseFont = True
        Me.rptSalesCtegories.AutoFilter = True
        Me.rptSalesCtegories.CacheResults = False
        Me.rptSalesCtegories.CaptionHeight = 0
        Me.rptSalesCtegories.CollapseColor = System.Drawing.Color.Empty
        Me.rptSalesCtegories.ComboBoxSource = Nothing
        Me.rptSalesCtegories.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSalesCtegories.DataMember = ""
        Me.rptSalesCtegories.DataSource = Nothing
        Me.rptSalesCtegories.DataView = Nothing
        Me.rptSalesCtegories.DisableDefaultRightClick = False
        DmsData2.NoEvents = False
        DmsData2.OperatingSilent = False
        DmsData2.SessionId = Nothing
        Me.rptSalesCtegories.DmsDataControl = DmsData2
        Me.rptSalesCtegories.ExpandColor = System.Drawing.Color.Empty
        Me.rptSalesCtegories.ExportInProgress = False
        Me.rptSalesCtegories.FetchRowStyles = False
        Me.rptSalesCtegories.FilterBar = False
        Me.rptSalesCtegories.GroupBar = False
        Me.rptSalesCtegories.GroupByCaption = Nothing
        Me.rptSalesCtegories.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Left
        Me.rptSalesCtegories.Heading = Nothing
        Me.rptSalesCtegories.Location = New System.Drawing.Point(517, 200)
        Me.rptSalesCtegories.LookupDataSource = Nothing
        Me.rptSalesCtegories.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.rptSalesCtegories.MarqueeStyle = Nothing
        Me.rptSalesCtegories.MultiSelect = False
        Me.rptSalesCtegories.Name = "rptSalesCtegories"
        Me.rptSalesCtegories.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSalesCtegories.ScrollTrack = False
        Me.rptSalesCtegories.ShowSelectedCell = True
        Me.rptSalesCtegories.Size = New System.Drawing.Size(400, 200)
        Me.rptSalesCtegories.SourceDataView = Nothing
        Me.rptSalesCtegories.TabIndex = 61
        Me.rptSalesCtegories.TimeAwareColouring = False
        Me.rptSalesCtegories.ToolTipController = Nothing
        Me.rptSalesCtegories.WrapCellPointer = False
        '
        'lblCategories
        '
        Me.lblCategories.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCategories.ImageAlign = Nothing
        Me.lblCategories.Location = New System.Drawing.Point(517, 180)
        Me.lblCategories.Name = "lblCategories"
        Me.lblCategories.Size = New System.Drawing.Size(80, 13)
        Me.lblCategories.TabIndex = 60
        Me.lblCategories.Text = "Sales Categories"
        Me.lblCategories.TextAlign = Nothing
        '
        'txtUsedCharge
        '
        Me.txtUsedCharge.AIPrompt = ""
        Me.txtUsedCharge.Amc = 1
        Me.txtUsedCharge.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtUsedCharge.DmsDataControl = Nothing
        Me.txtUsedCharge.HintText = ""
        Me.txtUsedCharge.IsModified = False
        Me.txtUsedCharge.IsSage = False
        Me.txtUsedCharge.Location = New System.Drawing.Point(50, 62)
        Me.txtUsedCharge.MultiLine = False
        Me.txtUsedCharge.MultiLineSeperator = "ü"
        Me.txtUsedCharge.Name = "txtUsedCharge"
        Me.txtUsedCharge.Padding = New System.Windows.Forms.Padding(1)
        Me.txtUsedCharge.Password = False
        Me.txtUsedCharge.ReadOnly = False
        Me.txtUsedCharge.RecordName = "HouseCharges"
        Me.txtUsedCharge.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtUsedCharge.SelectionStart = 0
        Me.txtUsedCharge.Size = New System.Drawing.Size(95, 26)
        Me.txtUsedCharge.Svmc = 0
        Me.txtUsedCharge.TabIndex = 59
        Me.txtUsedCharge.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtUsedCharge.Vmc = 0
        Me.txtUsedCharge.WordWrap = False
        '
        'txtNewCharge
        '
        Me.txtNewCharge.AIPrompt = ""
        Me.txtNewCharge.Amc = 2
        Me.txtNewCharge.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNewCharge.DmsDataControl = Nothing
        Me.txtNewCharge.HintText = ""
        Me.txtNewCharge.IsModified = False
        Me.txtNewCharge.IsSage = False
        Me.txtNewCharge.Location = New System.Drawing.Point(50, 128)
        Me.txtNewCharge.MultiLine = False
        Me.txtNewCharge.MultiLineSeperator = "ü"
        Me.txtNewCharge.Name = "txtNewCharge"
        Me.txtNewCharge.Padding = New System.Windows.Forms.Padding(1)
        Me.txtNewCharge.Password = False
        Me.txtNewCharge.ReadOnly = False
        Me.txtNewCharge.RecordName = "HouseCharges"
        Me.txtNewCharge.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNewCharge.SelectionStart = 0
        Me.txtNewCharge.Size = New System.Drawing.Size(95, 26)
        Me.txtNewCharge.Svmc = 0
        Me.txtNewCharge.TabIndex = 58
        Me.txtNewCharge.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtNewCharge.Vmc = 0
        Me.txtNewCharge.WordWrap = False
        '
        'lblUsedCharge
        '
        Me.lblUsedCharge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblUsedCharge.ImageAlign = Nothing
        Me.lblUsedCharge.Location = New System.Drawing.Point(50, 42)
        Me.lblUsedCharge.Name = "lblUsedCharge"
        Me.lblUsedCharge.Size = New System.Drawing.Size(98, 13)
        Me.lblUsedCharge.TabIndex = 57
        Me.lblUsedCharge.Text = "Used Vehicle Charge"
        Me.lblUsedCharge.TextAlign = Nothing
        '
        'lblNewCharge
        '
        Me.lblNewCharge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNewCharge.ImageAlign = Nothing
        Me.lblNewCharge.Location = New System.Drawing.Point(50, 108)
        Me.lblNewCharge.Name = "lblNewCharge"
        Me.lblNewCharge.Size = New System.Drawing.Size(95, 13)
        Me.lblNewCharge.TabIndex = 56
        Me.lblNewCharge.Text = "New Vehicle Charge"
        Me.lblNewCharge.TextAlign = Nothing
        '
        'btnAddMakeCharge
        '
        Me.btnAddMakeCharge.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddMakeCharge.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddMakeCharge.Appearance.Options.UseBackColor = True
        Me.btnAddMakeCharge.Appearance.Options.UseForeColor = True
        Me.btnAddMakeCharge.DefaultButton = False
        Me.btnAddMakeCharge.DmsDataControl = Nothing
        Me.btnAddMakeCharge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddMakeCharge.Location = New System.Drawing.Point(348, 170)
        Me.btnAddMakeCharge.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddMakeCharge.Name = "btnAddMakeCharge"
        Me.btnAddMakeCharge.Size = New System.Drawing.Size(102, 23)
        Me.btnAddMakeCharge.TabIndex = 55
        Me.btnAddMakeCharge.Text = "Add Make Charge"
        Me.btnAddMakeCharge.UseVisualStyleBackColor = False
        '
        'lblMakeCharges
        '
        Me.lblMakeCharges.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMakeCharges.ImageAlign = Nothing
        Me.lblMakeCharges.Location = New System.Drawing.Point(50, 180)
        Me.lblMakeCharges.Name = "lblMakeCharges"
        Me.lblMakeCharges.Size = New System.Drawing.Size(68, 13)
        Me.lblMakeCharges.TabIndex = 54
        Me.lblMakeCharges.Text = "Make Charges"
        Me.lblMakeCharges.TextAlign = Nothing
        '
        'rptMakeCharges
        '
        Me.rptMakeCharges.AllowColumnMove = True
        Me.rptMakeCharges.AllowSort = True
        Me.rptMakeCharges.AllowUpdate = False
        Me.rptMakeCharges.AllowUpdateOnBlur = False
        Me.rptMakeCharges.AlternatingRows = False
        Me.rptMakeCharges.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptMakeCharges.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptMakeCharges.Appearance.Options.UseBorderColor = True
        Me.rptMakeCharges.Appearance.Options.UseFont = True
        Me.rptMakeCharges.AutoFilter = True
        Me.rptMakeCharges.CacheResults = False
        Me.rptMakeCharges.CaptionHeight = 0
        Me.rptMakeCharges.CollapseColor = System.Drawing.Color.Empty
        Me.rptMakeCharges.ComboBoxSource = Nothing
        Me.rptMakeCharges.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptMakeCharges.DataMember = ""
        Me.rptMakeCharges.DataSource = Nothing
        Me.rptMakeCharges.DataView = Nothing
        Me.rptMakeCharges.DisableDefaultRightClick = False
        DmsData5.NoEvents = False
        DmsData5.OperatingSilent = False
        DmsData5.SessionId = Nothing
        Me.rptMakeCharges.DmsDataControl = DmsData5
        Me.rptMakeCharges.ExpandColor = System.Drawing.Color.Empty
        Me.rptMakeCharges.ExportInProgress = False
        Me.rptMakeCharges.FetchRowStyles = False
        Me.rptMakeCharges.FilterBar = False
        Me.rptMakeCharges.GroupBar = False
        Me.rptMakeCharges.GroupByCaption = Nothing
        Me.rptMakeCharges.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Left
        Me.rptMakeCharges.Heading = Nothing
        Me.rptMakeCharges.Location = New System.Drawing.Point(50, 199)
        Me.rptMakeCharges.LookupDataSource = Nothing
        Me.rptMakeCharges.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.rptMakeCharges.MarqueeStyle = Nothing
        Me.rptMakeCharges.MultiSelect = False
        Me.rptMakeCharges.Name = "rptMakeCharges"
        Me.rptMakeCharges.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptMakeCharges.ScrollTrack = False
        Me.rptMakeCharges.ShowSelectedCell = True
        Me.rptMakeCharges.Size = New System.Drawing.Size(400, 200)
        Me.rptMakeCharges.SourceDataView = Nothing
        Me.rptMakeCharges.TabIndex = 53
        Me.rptMakeCharges.TimeAwareColouring = False
        Me.rptMakeCharges.ToolTipController = Nothing
        Me.rptMakeCharges.WrapCellPointer = False
        '
        'tabOther
        '
        Me.tabOther.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabOther.Appearance.PageClient.Options.UseBackColor = True
        Me.tabOther.Controls.Add(Me.DmsTextBox17)
        Me.tabOther.Controls.Add(Me.Label25)
        Me.tabOther.Controls.Add(Me.DmsTextBox16)
        Me.tabOther.Controls.Add(Me.Label24)
        Me.tabOther.Controls.Add(Me.DmsTextBox15)
        Me.tabOther.Controls.Add(Me.Label21)
        Me.tabOther.Name = "tabOther"
        Me.tabOther.Size = New System.Drawing.Size(1324, 508)
        Me.tabOther.Text = "Email Settings"
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 11
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(144, 88)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "Branch"
        Me.DmsTextBox17.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 48
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox17.Vmc = 3
        Me.DmsTextBox17.WordWrap = False
        '
        'Label25
        '
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(16, 88)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(75, 13)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "SMTP Password"
        Me.Label25.TextAlign = Nothing
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 11
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(144, 56)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "Branch"
        Me.DmsTextBox16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 47
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox16.Vmc = 2
        Me.DmsTextBox16.WordWrap = False
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(16, 56)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(81, 13)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "SMTP User Name"
        Me.Label24.TextAlign = Nothing
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 11
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(144, 24)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "Branch"
        Me.DmsTextBox15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 46
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox15.Vmc = 1
        Me.DmsTextBox15.WordWrap = False
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(16, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(95, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Mail Server Address"
        Me.Label21.TextAlign = Nothing
        '
        'tabWorkshop
        '
        Me.tabWorkshop.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabWorkshop.Appearance.PageClient.Options.UseBackColor = True
        Me.tabWorkshop.Controls.Add(Me.GroupControl7)
        Me.tabWorkshop.Controls.Add(Me.GroupControl6)
        Me.tabWorkshop.Controls.Add(Me.GrpAutoVhcSettings)
        Me.tabWorkshop.Controls.Add(Me.GroupControl5)
        Me.tabWorkshop.Controls.Add(Me.GroupControl4)
        Me.tabWorkshop.Name = "tabWorkshop"
        Me.tabWorkshop.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWorkshop.Size = New System.Drawing.Size(1324, 508)
        Me.tabWorkshop.Text = "Workshop"
        '
        'GroupControl7
        '
        Me.GroupControl7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl7.Appearance.Options.UseBackColor = True
        Me.GroupControl7.Controls.Add(Me.DmsLabel13)
        Me.GroupControl7.Controls.Add(Me.DmsTextBox30)
        Me.GroupControl7.Controls.Add(Me.DmsButton2)
        Me.GroupControl7.Controls.Add(Me.DmsButton1)
        Me.GroupControl7.Controls.Add(Me.DmsReport1)
        Me.GroupControl7.Location = New System.Drawing.Point(953, 15)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl7.Size = New System.Drawing.Size(367, 503)
        Me.GroupControl7.TabIndex = 38
        Me.GroupControl7.Text = "My Auto Companion Upselling"
        Me.GroupControl7.Visible = False
        '
        'DmsLabel13
        '
        Me.DmsLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel13.ImageAlign = Nothing
        Me.DmsLabel13.Location = New System.Drawing.Point(86, 450)
        Me.DmsLabel13.Name = "DmsLabel13"
        Me.DmsLabel13.Size = New System.Drawing.Size(137, 13)
        Me.DmsLabel13.TabIndex = 41
        Me.DmsLabel13.Text = "Check In Succsess Message:"
        Me.DmsLabel13.TextAlign = Nothing
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.AIPrompt = ""
        Me.DmsTextBox30.Amc = 35
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.HintText = ""
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(86, 469)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.ReadOnly = False
        Me.DmsTextBox30.RecordName = "Branch"
        Me.DmsTextBox30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(276, 23)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 40
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox30.Vmc = 0
        Me.DmsTextBox30.WordWrap = False
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(5, 440)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 39
        Me.DmsButton2.Text = "Add Image"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(5, 469)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 38
        Me.DmsButton1.Text = "Add Operation"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseBorderColor = True
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CacheResults = False
        Me.DmsReport1.CaptionHeight = 0
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Empty
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        Me.DmsReport1.DisableDefaultRightClick = False
        DmsData3.NoEvents = False
        DmsData3.OperatingSilent = False
        DmsData3.SessionId = Nothing
        Me.DmsReport1.DmsDataControl = DmsData3
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = False
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = Nothing
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Left
        Me.DmsReport1.Heading = Nothing
        Me.DmsReport1.Location = New System.Drawing.Point(5, 26)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(357, 197)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 37
        Me.DmsReport1.TimeAwareColouring = False
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = False
        '
        'GroupControl6
        '
        Me.GroupControl6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl6.Appearance.Options.UseBackColor = True
        Me.GroupControl6.Controls.Add(Me.Makes_ListBox)
        Me.GroupControl6.Controls.Add(Me.add_makes_Checkbox)
        Me.GroupControl6.Location = New System.Drawing.Point(645, 15)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl6.Size = New System.Drawing.Size(292, 319)
        Me.GroupControl6.TabIndex = 36
        Me.GroupControl6.Text = "Workshop Diary Settings"
        '
        'Makes_ListBox
        '
        Me.Makes_ListBox.FormattingEnabled = True
        Me.Makes_ListBox.Location = New System.Drawing.Point(15, 64)
        Me.Makes_ListBox.Name = "Makes_ListBox"
        Me.Makes_ListBox.Size = New System.Drawing.Size(256, 244)
        Me.Makes_ListBox.TabIndex = 1
        '
        'add_makes_Checkbox
        '
        Me.add_makes_Checkbox.Amc = 0
        Me.add_makes_Checkbox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.add_makes_Checkbox.DmsDataControl = Nothing
        Me.add_makes_Checkbox.enabled = True
        Me.add_makes_Checkbox.FlatStyle = Nothing
        Me.add_makes_Checkbox.Location = New System.Drawing.Point(15, 29)
        Me.add_makes_Checkbox.MenuManager = Me.RibbonControl1
        Me.add_makes_Checkbox.Name = "add_makes_Checkbox"
        Me.add_makes_Checkbox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.add_makes_Checkbox.Properties.Appearance.Options.UseFont = True
        Me.add_makes_Checkbox.Properties.Caption = "Add Makes Field To Diary"
        Me.add_makes_Checkbox.RecordName = Nothing
        Me.add_makes_Checkbox.Size = New System.Drawing.Size(201, 19)
        Me.add_makes_Checkbox.Svmc = 0
        Me.add_makes_Checkbox.TabIndex = 0
        Me.add_makes_Checkbox.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.add_makes_Checkbox.TextImageRelation = Nothing
        Me.add_makes_Checkbox.UseVisualStyleBackColor = False
        Me.add_makes_Checkbox.Vmc = 0
        '
        'GrpAutoVhcSettings
        '
        Me.GrpAutoVhcSettings.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GrpAutoVhcSettings.Appearance.Options.UseBackColor = True
        Me.GrpAutoVhcSettings.Controls.Add(Me.DmsLabel12)
        Me.GrpAutoVhcSettings.Controls.Add(Me.DmsTextBox29)
        Me.GrpAutoVhcSettings.Controls.Add(Me.DmsLabel11)
        Me.GrpAutoVhcSettings.Controls.Add(Me.DmsTextBox28)
        Me.GrpAutoVhcSettings.Controls.Add(Me.DmsLabel10)
        Me.GrpAutoVhcSettings.Controls.Add(Me.DmsTextBox27)
        Me.GrpAutoVhcSettings.Controls.Add(Me.DmsLabel9)
        Me.GrpAutoVhcSettings.Controls.Add(Me.DmsTextBox26)
        Me.GrpAutoVhcSettings.Enabled = False
        Me.GrpAutoVhcSettings.Location = New System.Drawing.Point(21, 276)
        Me.GrpAutoVhcSettings.Name = "GrpAutoVhcSettings"
        Me.GrpAutoVhcSettings.Padding = New System.Windows.Forms.Padding(2)
        Me.GrpAutoVhcSettings.Size = New System.Drawing.Size(605, 173)
        Me.GrpAutoVhcSettings.TabIndex = 35
        Me.GrpAutoVhcSettings.Text = "Central AutoVhc Settings"
        '
        'DmsLabel12
        '
        Me.DmsLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel12.ImageAlign = Nothing
        Me.DmsLabel12.Location = New System.Drawing.Point(21, 124)
        Me.DmsLabel12.Name = "DmsLabel12"
        Me.DmsLabel12.Size = New System.Drawing.Size(164, 13)
        Me.DmsLabel12.TabIndex = 54
        Me.DmsLabel12.Text = "Workshop Name (default to blank)"
        Me.DmsLabel12.TextAlign = Nothing
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.AIPrompt = ""
        Me.DmsTextBox29.Amc = 30
        Me.DmsTextBox29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.Appearance.Options.UseFont = True
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.HintText = ""
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(222, 124)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.ReadOnly = False
        Me.DmsTextBox29.RecordName = "Branch"
        Me.DmsTextBox29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox29.SelectionStart = 0
        Me.DmsTextBox29.Size = New System.Drawing.Size(316, 24)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 55
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox29.Vmc = 4
        Me.DmsTextBox29.WordWrap = False
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(137, 94)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(46, 13)
        Me.DmsLabel11.TabIndex = 52
        Me.DmsLabel11.Text = "Password"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.AIPrompt = ""
        Me.DmsTextBox28.Amc = 30
        Me.DmsTextBox28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.Appearance.Options.UseFont = True
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.HintText = ""
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(222, 94)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.ReadOnly = False
        Me.DmsTextBox28.RecordName = "Branch"
        Me.DmsTextBox28.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox28.SelectionStart = 0
        Me.DmsTextBox28.Size = New System.Drawing.Size(97, 24)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 53
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox28.Vmc = 3
        Me.DmsTextBox28.WordWrap = False
        '
        'DmsLabel10
        '
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(137, 64)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(48, 13)
        Me.DmsLabel10.TabIndex = 50
        Me.DmsLabel10.Text = "Username"
        Me.DmsLabel10.TextAlign = Nothing
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.AIPrompt = ""
        Me.DmsTextBox27.Amc = 30
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.HintText = ""
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(222, 64)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.ReadOnly = False
        Me.DmsTextBox27.RecordName = "Branch"
        Me.DmsTextBox27.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(97, 24)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 51
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox27.Vmc = 2
        Me.DmsTextBox27.WordWrap = False
        '
        'DmsLabel9
        '
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(137, 34)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(59, 13)
        Me.DmsLabel9.TabIndex = 0
        Me.DmsLabel9.Text = "Dealer Code"
        Me.DmsLabel9.TextAlign = Nothing
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.AIPrompt = ""
        Me.DmsTextBox26.Amc = 30
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.HintText = ""
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(222, 34)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.ReadOnly = False
        Me.DmsTextBox26.RecordName = "Branch"
        Me.DmsTextBox26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(97, 24)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 49
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox26.Vmc = 1
        Me.DmsTextBox26.WordWrap = False
        '
        'GroupControl5
        '
        Me.GroupControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl5.Appearance.Options.UseBackColor = True
        Me.GroupControl5.Controls.Add(Me.cbNoFitPlates)
        Me.GroupControl5.Controls.Add(Me.DmsLabel15)
        Me.GroupControl5.Controls.Add(Me.CbxDefaultSkill)
        Me.GroupControl5.Controls.Add(Me.DmsCheckBox14)
        Me.GroupControl5.Controls.Add(Me.lblDefStartTime)
        Me.GroupControl5.Controls.Add(Me.txtDefStartTime)
        Me.GroupControl5.Controls.Add(Me.DmsCheckBox13)
        Me.GroupControl5.Controls.Add(Me.Label35)
        Me.GroupControl5.Controls.Add(Me.DmsTextBox24)
        Me.GroupControl5.Location = New System.Drawing.Point(21, 15)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl5.Size = New System.Drawing.Size(292, 255)
        Me.GroupControl5.TabIndex = 34
        Me.GroupControl5.Text = "General Settings"
        '
        'cbNoFitPlates
        '
        Me.cbNoFitPlates.Amc = 41
        Me.cbNoFitPlates.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbNoFitPlates.DmsDataControl = Nothing
        Me.cbNoFitPlates.enabled = True
        Me.cbNoFitPlates.FlatStyle = Nothing
        Me.cbNoFitPlates.Location = New System.Drawing.Point(9, 202)
        Me.cbNoFitPlates.MenuManager = Me.RibbonControl1
        Me.cbNoFitPlates.Name = "cbNoFitPlates"
        Me.cbNoFitPlates.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNoFitPlates.Properties.Appearance.Options.UseFont = True
        Me.cbNoFitPlates.Properties.Caption = "No Auto PDI Plate Fitting For New Caravans/Tourers"
        Me.cbNoFitPlates.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbNoFitPlates.RecordName = "Branch"
        Me.cbNoFitPlates.Size = New System.Drawing.Size(276, 19)
        Me.cbNoFitPlates.Svmc = 0
        Me.cbNoFitPlates.TabIndex = 57
        Me.cbNoFitPlates.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbNoFitPlates.TextImageRelation = Nothing
        Me.cbNoFitPlates.UseVisualStyleBackColor = False
        Me.cbNoFitPlates.Vmc = 0
        '
        'DmsLabel15
        '
        Me.DmsLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel15.ImageAlign = Nothing
        Me.DmsLabel15.Location = New System.Drawing.Point(9, 167)
        Me.DmsLabel15.Name = "DmsLabel15"
        Me.DmsLabel15.Size = New System.Drawing.Size(55, 13)
        Me.DmsLabel15.TabIndex = 56
        Me.DmsLabel15.Text = "Default Skill"
        Me.DmsLabel15.TextAlign = Nothing
        '
        'CbxDefaultSkill
        '
        Me.CbxDefaultSkill.FormattingEnabled = True
        Me.CbxDefaultSkill.Location = New System.Drawing.Point(99, 167)
        Me.CbxDefaultSkill.Name = "CbxDefaultSkill"
        Me.CbxDefaultSkill.Size = New System.Drawing.Size(97, 21)
        Me.CbxDefaultSkill.TabIndex = 55
        '
        'DmsCheckBox14
        '
        Me.DmsCheckBox14.Amc = 40
        Me.DmsCheckBox14.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox14.DmsDataControl = Nothing
        Me.DmsCheckBox14.enabled = True
        Me.DmsCheckBox14.FlatStyle = Nothing
        Me.DmsCheckBox14.Location = New System.Drawing.Point(7, 128)
        Me.DmsCheckBox14.MenuManager = Me.RibbonControl1
        Me.DmsCheckBox14.Name = "DmsCheckBox14"
        Me.DmsCheckBox14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox14.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox14.Properties.Caption = "Allow Internal Menu Pricing"
        Me.DmsCheckBox14.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox14.RecordName = "Branch"
        Me.DmsCheckBox14.Size = New System.Drawing.Size(278, 19)
        Me.DmsCheckBox14.Svmc = 0
        Me.DmsCheckBox14.TabIndex = 54
        Me.DmsCheckBox14.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox14.TextImageRelation = Nothing
        Me.DmsCheckBox14.UseVisualStyleBackColor = False
        Me.DmsCheckBox14.Vmc = 0
        '
        'lblDefStartTime
        '
        Me.lblDefStartTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDefStartTime.ImageAlign = Nothing
        Me.lblDefStartTime.Location = New System.Drawing.Point(5, 89)
        Me.lblDefStartTime.Name = "lblDefStartTime"
        Me.lblDefStartTime.Size = New System.Drawing.Size(87, 13)
        Me.lblDefStartTime.TabIndex = 53
        Me.lblDefStartTime.Text = "Default Start Time"
        Me.lblDefStartTime.TextAlign = Nothing
        '
        'txtDefStartTime
        '
        Me.txtDefStartTime.AIPrompt = ""
        Me.txtDefStartTime.Amc = 36
        Me.txtDefStartTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDefStartTime.DmsDataControl = Nothing
        Me.txtDefStartTime.HintText = ""
        Me.txtDefStartTime.IsModified = False
        Me.txtDefStartTime.IsSage = False
        Me.txtDefStartTime.Location = New System.Drawing.Point(99, 89)
        Me.txtDefStartTime.MultiLine = False
        Me.txtDefStartTime.MultiLineSeperator = "ü"
        Me.txtDefStartTime.Name = "txtDefStartTime"
        Me.txtDefStartTime.Padding = New System.Windows.Forms.Padding(1)
        Me.txtDefStartTime.Password = False
        Me.txtDefStartTime.ReadOnly = False
        Me.txtDefStartTime.RecordName = "Branch"
        Me.txtDefStartTime.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDefStartTime.SelectionStart = 0
        Me.txtDefStartTime.Size = New System.Drawing.Size(97, 26)
        Me.txtDefStartTime.Svmc = 0
        Me.txtDefStartTime.TabIndex = 52
        Me.txtDefStartTime.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.txtDefStartTime.Vmc = 0
    End Sub
End Class
