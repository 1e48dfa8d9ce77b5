<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLmsSetup
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents dmsTbDealerCode As DorleVo.DmsTextBox
    Friend WithEvents dmsTbBrand As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tabControlMappings As DorleVo.NavTabControl
    Friend WithEvents tabPageEntryChannels As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabPageLeadOrigins As DevExpress.XtraTab.XtraTabPage

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLmsSetup))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData4 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData5 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.btnSave = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.dmsTbDealerCode = New DorleVo.DmsTextBox()
        Me.dmsTbBrand = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.dmsLookupBranch = New DorleVo.DmsLookup()
        Me.dmsTbCountryCode = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tabControlMappings = New DorleVo.NavTabControl()
        Me.tabPageEntryChannels = New DevExpress.XtraTab.XtraTabPage()
        Me.dmsReportEntryChannels = New DorleVo.DmsReport()
        Me.tabPageLeadTypes = New DevExpress.XtraTab.XtraTabPage()
        Me.dmsReportLeadTypes = New DorleVo.DmsReport()
        Me.tabPageLeadOrigins = New DevExpress.XtraTab.XtraTabPage()
        Me.dmsReportLeadOrigins = New DorleVo.DmsReport()
        Me.tabPageCustomerContacts = New DevExpress.XtraTab.XtraTabPage()
        Me.dmsReportCustomerContacts = New DorleVo.DmsReport()
        Me.tabPageLostSaleMappings = New DevExpress.XtraTab.XtraTabPage()
        Me.dmsReportLostSale = New DorleVo.DmsReport()
        Me.xTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.tabControlMappings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControlMappings.SuspendLayout()
        Me.tabPageEntryChannels.SuspendLayout()
        Me.tabPageLeadTypes.SuspendLayout()
        Me.tabPageLeadOrigins.SuspendLayout()
        Me.tabPageCustomerContacts.SuspendLayout()
        Me.tabPageLostSaleMappings.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(-3, 650)
        Me.StatusBar1.Size = New System.Drawing.Size(780, 24)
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
        'btnSave
        '
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(693, 621)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(6, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Dealer Code"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'dmsTbDealerCode
        '
        Me.dmsTbDealerCode.Amc = 2
        Me.dmsTbDealerCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTbDealerCode.Appearance.Options.UseFont = True
        Me.dmsTbDealerCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTbDealerCode.DmsDataControl = Nothing
        Me.dmsTbDealerCode.IsModified = False
        Me.dmsTbDealerCode.IsSage = False
        Me.dmsTbDealerCode.Location = New System.Drawing.Point(94, 52)
        Me.dmsTbDealerCode.MultiLine = False
        Me.dmsTbDealerCode.MultiLineSeperator = "ü"
        Me.dmsTbDealerCode.Name = "dmsTbDealerCode"
        Me.dmsTbDealerCode.Password = False
        Me.dmsTbDealerCode.RecordName = "LMS_DEALERSETTINGS"
        Me.dmsTbDealerCode.SelectionStart = 0
        Me.dmsTbDealerCode.Size = New System.Drawing.Size(104, 24)
        Me.dmsTbDealerCode.Svmc = 0
        Me.dmsTbDealerCode.TabIndex = 5
        Me.dmsTbDealerCode.Type = DorleVo.DmsTextBox.DataType.any
        Me.dmsTbDealerCode.Vmc = 0
        '
        'dmsTbBrand
        '
        Me.dmsTbBrand.Amc = 4
        Me.dmsTbBrand.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTbBrand.Appearance.Options.UseFont = True
        Me.dmsTbBrand.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTbBrand.DmsDataControl = Nothing
        Me.dmsTbBrand.IsModified = False
        Me.dmsTbBrand.IsSage = False
        Me.dmsTbBrand.Location = New System.Drawing.Point(94, 114)
        Me.dmsTbBrand.MultiLine = False
        Me.dmsTbBrand.MultiLineSeperator = "ü"
        Me.dmsTbBrand.Name = "dmsTbBrand"
        Me.dmsTbBrand.Password = False
        Me.dmsTbBrand.RecordName = "LMS_DEALERSETTINGS"
        Me.dmsTbBrand.SelectionStart = 0
        Me.dmsTbBrand.Size = New System.Drawing.Size(104, 24)
        Me.dmsTbBrand.Svmc = 0
        Me.dmsTbBrand.TabIndex = 15
        Me.dmsTbBrand.Type = DorleVo.DmsTextBox.DataType.any
        Me.dmsTbBrand.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(6, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Brand"
        Me.Label7.TextAlign = Nothing
        '
        'CheckBox1
        '
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.Location = New System.Drawing.Point(16, 32)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(128, 16)
        Me.CheckBox1.TabIndex = 16
        Me.CheckBox1.Text = "Web Services Active"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DmsLabel2)
        Me.GroupBox1.Controls.Add(Me.dmsLookupBranch)
        Me.GroupBox1.Controls.Add(Me.dmsTbCountryCode)
        Me.GroupBox1.Controls.Add(Me.DmsLabel1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.dmsTbDealerCode)
        Me.GroupBox1.Controls.Add(Me.dmsTbBrand)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(760, 144)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Main Configuration"
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(6, 19)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(33, 13)
        Me.DmsLabel2.TabIndex = 19
        Me.DmsLabel2.Text = "Branch"
        Me.DmsLabel2.TextAlign = "MiddleLeft"
        '
        'dmsLookupBranch
        '
        Me.dmsLookupBranch.AllowCreate = False
        Me.dmsLookupBranch.Amc = 1
        Me.dmsLookupBranch.DefaultValue = "1"
        Me.dmsLookupBranch.Description = Nothing
        Me.dmsLookupBranch.DmsDataControl = Nothing
        Me.dmsLookupBranch.DmsRecordName = "LMS_DEALERSETTINGS"
        Me.dmsLookupBranch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsLookupBranch.IsCompany = False
        Me.dmsLookupBranch.Location = New System.Drawing.Point(94, 19)
        Me.dmsLookupBranch.LookupAmc = "1"
        Me.dmsLookupBranch.LookupFileName = "PARAMETERS"
        Me.dmsLookupBranch.LookupItemName = "BRANCH.LIST"
        Me.dmsLookupBranch.Name = "dmsLookupBranch"
        Me.dmsLookupBranch.Size = New System.Drawing.Size(216, 24)
        Me.dmsLookupBranch.Svmc = 0
        Me.dmsLookupBranch.TabIndex = 18
        Me.dmsLookupBranch.Value = Nothing
        Me.dmsLookupBranch.Vmc = 0
        '
        'dmsTbCountryCode
        '
        Me.dmsTbCountryCode.Amc = 3
        Me.dmsTbCountryCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTbCountryCode.Appearance.Options.UseFont = True
        Me.dmsTbCountryCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTbCountryCode.DmsDataControl = Nothing
        Me.dmsTbCountryCode.IsModified = False
        Me.dmsTbCountryCode.IsSage = False
        Me.dmsTbCountryCode.Location = New System.Drawing.Point(94, 82)
        Me.dmsTbCountryCode.MultiLine = False
        Me.dmsTbCountryCode.MultiLineSeperator = "ü"
        Me.dmsTbCountryCode.Name = "dmsTbCountryCode"
        Me.dmsTbCountryCode.Password = False
        Me.dmsTbCountryCode.RecordName = "LMS_DEALERSETTINGS"
        Me.dmsTbCountryCode.SelectionStart = 0
        Me.dmsTbCountryCode.Size = New System.Drawing.Size(104, 24)
        Me.dmsTbCountryCode.Svmc = 0
        Me.dmsTbCountryCode.TabIndex = 17
        Me.dmsTbCountryCode.Type = DorleVo.DmsTextBox.DataType.any
        Me.dmsTbCountryCode.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(6, 82)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(67, 13)
        Me.DmsLabel1.TabIndex = 16
        Me.DmsLabel1.Text = "Country Code"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tabControlMappings)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 168)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(760, 432)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "VW Lms Hub Integration"
        '
        'tabControlMappings
        '
        Me.tabControlMappings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabControlMappings.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.tabControlMappings.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.tabControlMappings.Location = New System.Drawing.Point(16, 80)
        Me.tabControlMappings.Name = "tabControlMappings"
        Me.tabControlMappings.SelectedTabPage = Me.tabPageLeadTypes
        Me.tabControlMappings.Size = New System.Drawing.Size(728, 272)
        Me.tabControlMappings.TabIndex = 24
        Me.tabControlMappings.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabPageLeadTypes, Me.tabPageEntryChannels, Me.tabPageLeadOrigins, Me.tabPageCustomerContacts, Me.tabPageLostSaleMappings})
        '
        'tabPageEntryChannels
        '
        Me.tabPageEntryChannels.Controls.Add(Me.dmsReportEntryChannels)
        Me.tabPageEntryChannels.Name = "tabPageEntryChannels"
        Me.tabPageEntryChannels.Size = New System.Drawing.Size(720, 242)
        Me.tabPageEntryChannels.Text = "Entry Channels"
        '
        'dmsReportEntryChannels
        '
        Me.dmsReportEntryChannels.AllowColumnMove = True
        Me.dmsReportEntryChannels.AllowSort = True
        Me.dmsReportEntryChannels.AllowUpdate = False
        Me.dmsReportEntryChannels.AllowUpdateOnBlur = False
        Me.dmsReportEntryChannels.AlternatingRows = False
        Me.dmsReportEntryChannels.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.dmsReportEntryChannels.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsReportEntryChannels.Appearance.Options.UseBorderColor = True
        Me.dmsReportEntryChannels.Appearance.Options.UseFont = True
        Me.dmsReportEntryChannels.AutoFilter = True
        Me.dmsReportEntryChannels.CaptionHeight = 0
        Me.dmsReportEntryChannels.CollapseColor = System.Drawing.Color.Empty
        Me.dmsReportEntryChannels.ComboBoxSource = Nothing
        Me.dmsReportEntryChannels.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsReportEntryChannels.DataMember = ""
        Me.dmsReportEntryChannels.DataSource = Nothing
        Me.dmsReportEntryChannels.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.dmsReportEntryChannels.DmsDataControl = DmsData1
        Me.dmsReportEntryChannels.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dmsReportEntryChannels.ExpandColor = System.Drawing.Color.Empty
        Me.dmsReportEntryChannels.ExportInProgress = False
        Me.dmsReportEntryChannels.FetchRowStyles = False
        Me.dmsReportEntryChannels.FilterBar = False
        Me.dmsReportEntryChannels.GroupBar = False
        Me.dmsReportEntryChannels.GroupByCaption = Nothing
        Me.dmsReportEntryChannels.GroupSummary = DorleVo.DmsReport.GroupFooterMode.All
        Me.dmsReportEntryChannels.Heading = Nothing
        Me.dmsReportEntryChannels.Location = New System.Drawing.Point(0, 0)
        Me.dmsReportEntryChannels.LookupDataSource = Nothing
        Me.dmsReportEntryChannels.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.dmsReportEntryChannels.MarqueeStyle = Nothing
        Me.dmsReportEntryChannels.MultiSelect = False
        Me.dmsReportEntryChannels.Name = "dmsReportEntryChannels"
        Me.dmsReportEntryChannels.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsReportEntryChannels.ScrollTrack = False
        Me.dmsReportEntryChannels.ShowSelectedCell = True
        Me.dmsReportEntryChannels.Size = New System.Drawing.Size(720, 242)
        Me.dmsReportEntryChannels.SourceDataView = Nothing
        Me.dmsReportEntryChannels.TabIndex = 0
        Me.dmsReportEntryChannels.ToolTipController = Nothing
        Me.dmsReportEntryChannels.WrapCellPointer = False
        '
        'tabPageLeadTypes
        '
        Me.tabPageLeadTypes.Controls.Add(Me.dmsReportLeadTypes)
        Me.tabPageLeadTypes.Name = "tabPageLeadTypes"
        Me.tabPageLeadTypes.Size = New System.Drawing.Size(720, 242)
        Me.tabPageLeadTypes.Text = "Lead Types"
        '
        'dmsReportLeadTypes
        '
        Me.dmsReportLeadTypes.AllowColumnMove = True
        Me.dmsReportLeadTypes.AllowSort = True
        Me.dmsReportLeadTypes.AllowUpdate = False
        Me.dmsReportLeadTypes.AllowUpdateOnBlur = False
        Me.dmsReportLeadTypes.AlternatingRows = False
        Me.dmsReportLeadTypes.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.dmsReportLeadTypes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsReportLeadTypes.Appearance.Options.UseBorderColor = True
        Me.dmsReportLeadTypes.Appearance.Options.UseFont = True
        Me.dmsReportLeadTypes.AutoFilter = True
        Me.dmsReportLeadTypes.CaptionHeight = 0
        Me.dmsReportLeadTypes.CollapseColor = System.Drawing.Color.Empty
        Me.dmsReportLeadTypes.ComboBoxSource = Nothing
        Me.dmsReportLeadTypes.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsReportLeadTypes.DataMember = ""
        Me.dmsReportLeadTypes.DataSource = Nothing
        Me.dmsReportLeadTypes.DataView = Nothing
        DmsData2.NoEvents = False
        DmsData2.OperatingSilent = False
        DmsData2.SessionId = ""
        Me.dmsReportLeadTypes.DmsDataControl = DmsData2
        Me.dmsReportLeadTypes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dmsReportLeadTypes.ExpandColor = System.Drawing.Color.Empty
        Me.dmsReportLeadTypes.ExportInProgress = False
        Me.dmsReportLeadTypes.FetchRowStyles = False
        Me.dmsReportLeadTypes.FilterBar = False
        Me.dmsReportLeadTypes.GroupBar = False
        Me.dmsReportLeadTypes.GroupByCaption = Nothing
        Me.dmsReportLeadTypes.GroupSummary = DorleVo.DmsReport.GroupFooterMode.All
        Me.dmsReportLeadTypes.Heading = Nothing
        Me.dmsReportLeadTypes.Location = New System.Drawing.Point(0, 0)
        Me.dmsReportLeadTypes.LookupDataSource = Nothing
        Me.dmsReportLeadTypes.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.dmsReportLeadTypes.MarqueeStyle = Nothing
        Me.dmsReportLeadTypes.MultiSelect = False
        Me.dmsReportLeadTypes.Name = "dmsReportLeadTypes"
        Me.dmsReportLeadTypes.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsReportLeadTypes.ScrollTrack = False
        Me.dmsReportLeadTypes.ShowSelectedCell = True
        Me.dmsReportLeadTypes.Size = New System.Drawing.Size(720, 242)
        Me.dmsReportLeadTypes.SourceDataView = Nothing
        Me.dmsReportLeadTypes.TabIndex = 1
        Me.dmsReportLeadTypes.ToolTipController = Nothing
        Me.dmsReportLeadTypes.WrapCellPointer = False
        '
        'tabPageLeadOrigins
        '
        Me.tabPageLeadOrigins.Controls.Add(Me.dmsReportLeadOrigins)
        Me.tabPageLeadOrigins.Name = "tabPageLeadOrigins"
        Me.tabPageLeadOrigins.Size = New System.Drawing.Size(720, 242)
        Me.tabPageLeadOrigins.Text = "Lead Origins"
        '
        'dmsReportLeadOrigins
        '
        Me.dmsReportLeadOrigins.AllowColumnMove = True
        Me.dmsReportLeadOrigins.AllowSort = True
        Me.dmsReportLeadOrigins.AllowUpdate = False
        Me.dmsReportLeadOrigins.AllowUpdateOnBlur = False
        Me.dmsReportLeadOrigins.AlternatingRows = False
        Me.dmsReportLeadOrigins.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.dmsReportLeadOrigins.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsReportLeadOrigins.Appearance.Options.UseBorderColor = True
        Me.dmsReportLeadOrigins.Appearance.Options.UseFont = True
        Me.dmsReportLeadOrigins.AutoFilter = True
        Me.dmsReportLeadOrigins.CaptionHeight = 0
        Me.dmsReportLeadOrigins.CollapseColor = System.Drawing.Color.Empty
        Me.dmsReportLeadOrigins.ComboBoxSource = Nothing
        Me.dmsReportLeadOrigins.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsReportLeadOrigins.DataMember = ""
        Me.dmsReportLeadOrigins.DataSource = Nothing
        Me.dmsReportLeadOrigins.DataView = Nothing
        DmsData3.NoEvents = False
        DmsData3.OperatingSilent = False
        DmsData3.SessionId = ""
        Me.dmsReportLeadOrigins.DmsDataControl = DmsData3
        Me.dmsReportLeadOrigins.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dmsReportLeadOrigins.ExpandColor = System.Drawing.Color.Empty
        Me.dmsReportLeadOrigins.ExportInProgress = False
        Me.dmsReportLeadOrigins.FetchRowStyles = False
        Me.dmsReportLeadOrigins.FilterBar = False
        Me.dmsReportLeadOrigins.GroupBar = False
        Me.dmsReportLeadOrigins.GroupByCaption = Nothing
        Me.dmsReportLeadOrigins.GroupSummary = DorleVo.DmsReport.GroupFooterMode.All
        Me.dmsReportLeadOrigins.Heading = Nothing
        Me.dmsReportLeadOrigins.Location = New System.Drawing.Point(0, 0)
        Me.dmsReportLeadOrigins.LookupDataSource = Nothing
        Me.dmsReportLeadOrigins.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.dmsReportLeadOrigins.MarqueeStyle = Nothing
        Me.dmsReportLeadOrigins.MultiSelect = False
        Me.dmsReportLeadOrigins.Name = "dmsReportLeadOrigins"
        Me.dmsReportLeadOrigins.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsReportLeadOrigins.ScrollTrack = False
        Me.dmsReportLeadOrigins.ShowSelectedCell = True
        Me.dmsReportLeadOrigins.Size = New System.Drawing.Size(720, 242)
        Me.dmsReportLeadOrigins.SourceDataView = Nothing
        Me.dmsReportLeadOrigins.TabIndex = 1
        Me.dmsReportLeadOrigins.ToolTipController = Nothing
        Me.dmsReportLeadOrigins.WrapCellPointer = False
        '
        'tabPageCustomerContacts
        '
        Me.tabPageCustomerContacts.Controls.Add(Me.dmsReportCustomerContacts)
        Me.tabPageCustomerContacts.Name = "tabPageCustomerContacts"
        Me.tabPageCustomerContacts.Size = New System.Drawing.Size(720, 242)
        Me.tabPageCustomerContacts.Text = "Customer Contacts"
        '
        'dmsReportCustomerContacts
        '
        Me.dmsReportCustomerContacts.AllowColumnMove = True
        Me.dmsReportCustomerContacts.AllowSort = True
        Me.dmsReportCustomerContacts.AllowUpdate = False
        Me.dmsReportCustomerContacts.AllowUpdateOnBlur = False
        Me.dmsReportCustomerContacts.AlternatingRows = False
        Me.dmsReportCustomerContacts.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.dmsReportCustomerContacts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsReportCustomerContacts.Appearance.Options.UseBorderColor = True
        Me.dmsReportCustomerContacts.Appearance.Options.UseFont = True
        Me.dmsReportCustomerContacts.AutoFilter = True
        Me.dmsReportCustomerContacts.CaptionHeight = 0
        Me.dmsReportCustomerContacts.CollapseColor = System.Drawing.Color.Empty
        Me.dmsReportCustomerContacts.ComboBoxSource = Nothing
        Me.dmsReportCustomerContacts.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsReportCustomerContacts.DataMember = ""
        Me.dmsReportCustomerContacts.DataSource = Nothing
        Me.dmsReportCustomerContacts.DataView = Nothing
        DmsData4.NoEvents = False
        DmsData4.OperatingSilent = False
        DmsData4.SessionId = ""
        Me.dmsReportCustomerContacts.DmsDataControl = DmsData4
        Me.dmsReportCustomerContacts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dmsReportCustomerContacts.ExpandColor = System.Drawing.Color.Empty
        Me.dmsReportCustomerContacts.ExportInProgress = False
        Me.dmsReportCustomerContacts.FetchRowStyles = False
        Me.dmsReportCustomerContacts.FilterBar = False
        Me.dmsReportCustomerContacts.GroupBar = False
        Me.dmsReportCustomerContacts.GroupByCaption = Nothing
        Me.dmsReportCustomerContacts.GroupSummary = DorleVo.DmsReport.GroupFooterMode.All
        Me.dmsReportCustomerContacts.Heading = Nothing
        Me.dmsReportCustomerContacts.Location = New System.Drawing.Point(0, 0)
        Me.dmsReportCustomerContacts.LookupDataSource = Nothing
        Me.dmsReportCustomerContacts.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.dmsReportCustomerContacts.MarqueeStyle = Nothing
        Me.dmsReportCustomerContacts.MultiSelect = False
        Me.dmsReportCustomerContacts.Name = "dmsReportCustomerContacts"
        Me.dmsReportCustomerContacts.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsReportCustomerContacts.ScrollTrack = False
        Me.dmsReportCustomerContacts.ShowSelectedCell = True
        Me.dmsReportCustomerContacts.Size = New System.Drawing.Size(720, 242)
        Me.dmsReportCustomerContacts.SourceDataView = Nothing
        Me.dmsReportCustomerContacts.TabIndex = 2
        Me.dmsReportCustomerContacts.ToolTipController = Nothing
        Me.dmsReportCustomerContacts.WrapCellPointer = False
        '
        'tabPageLostSaleMappings
        '
        Me.tabPageLostSaleMappings.Controls.Add(Me.dmsReportLostSale)
        Me.tabPageLostSaleMappings.Name = "tabPageLostSaleMappings"
        Me.tabPageLostSaleMappings.Size = New System.Drawing.Size(720, 242)
        Me.tabPageLostSaleMappings.Text = "Lost Sale"
        '
        'dmsReportLostSale
        '
        Me.dmsReportLostSale.AllowColumnMove = True
        Me.dmsReportLostSale.AllowSort = True
        Me.dmsReportLostSale.AllowUpdate = False
        Me.dmsReportLostSale.AllowUpdateOnBlur = False
        Me.dmsReportLostSale.AlternatingRows = False
        Me.dmsReportLostSale.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.dmsReportLostSale.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsReportLostSale.Appearance.Options.UseBorderColor = True
        Me.dmsReportLostSale.Appearance.Options.UseFont = True
        Me.dmsReportLostSale.AutoFilter = True
        Me.dmsReportLostSale.CaptionHeight = 0
        Me.dmsReportLostSale.CollapseColor = System.Drawing.Color.Empty
        Me.dmsReportLostSale.ComboBoxSource = Nothing
        Me.dmsReportLostSale.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsReportLostSale.DataMember = ""
        Me.dmsReportLostSale.DataSource = Nothing
        Me.dmsReportLostSale.DataView = Nothing
        DmsData5.NoEvents = False
        DmsData5.OperatingSilent = False
        DmsData5.SessionId = ""
        Me.dmsReportLostSale.DmsDataControl = DmsData5
        Me.dmsReportLostSale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dmsReportLostSale.ExpandColor = System.Drawing.Color.Empty
        Me.dmsReportLostSale.ExportInProgress = False
        Me.dmsReportLostSale.FetchRowStyles = False
        Me.dmsReportLostSale.FilterBar = False
        Me.dmsReportLostSale.GroupBar = False
        Me.dmsReportLostSale.GroupByCaption = Nothing
        Me.dmsReportLostSale.GroupSummary = DorleVo.DmsReport.GroupFooterMode.All
        Me.dmsReportLostSale.Heading = Nothing
        Me.dmsReportLostSale.Location = New System.Drawing.Point(0, 0)
        Me.dmsReportLostSale.LookupDataSource = Nothing
        Me.dmsReportLostSale.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.dmsReportLostSale.MarqueeStyle = Nothing
        Me.dmsReportLostSale.MultiSelect = False
        Me.dmsReportLostSale.Name = "dmsReportLostSale"
        Me.dmsReportLostSale.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsReportLostSale.ScrollTrack = False
        Me.dmsReportLostSale.ShowSelectedCell = True
        Me.dmsReportLostSale.Size = New System.Drawing.Size(720, 242)
        Me.dmsReportLostSale.SourceDataView = Nothing
        Me.dmsReportLostSale.TabIndex = 1
        Me.dmsReportLostSale.ToolTipController = Nothing
        Me.dmsReportLostSale.WrapCellPointer = False
        '
        'xTabPage1
        '
        Me.xTabPage1.Name = "xTabPage1"
        Me.xTabPage1.Size = New System.Drawing.Size(546, 244)
        Me.xTabPage1.Text = "XtraTabPage1"
        '
        'frmLmsSetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(780, 674)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnSave)
        Me.Name = "frmLmsSetup"
        Me.Text = "Volkswagen - Lms setup"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.tabControlMappings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControlMappings.ResumeLayout(False)
        Me.tabPageEntryChannels.ResumeLayout(False)
        Me.tabPageLeadTypes.ResumeLayout(False)
        Me.tabPageLeadOrigins.ResumeLayout(False)
        Me.tabPageCustomerContacts.ResumeLayout(False)
        Me.tabPageLostSaleMappings.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents dmsLookupBranch As DorleVo.DmsLookup
    Friend WithEvents tabPageLeadTypes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dmsReportLeadTypes As DorleVo.DmsReport
    Friend WithEvents xTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dmsTbCountryCode As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents dmsReportEntryChannels As DorleVo.DmsReport
    Friend WithEvents dmsReportLeadOrigins As DorleVo.DmsReport
    Friend WithEvents tabPageCustomerContacts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dmsReportCustomerContacts As DorleVo.DmsReport
    Friend WithEvents tabPageLostSaleMappings As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dmsReportLostSale As DorleVo.DmsReport
End Class
