<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkshopQuotation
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkshopQuotation))
    Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
    Dim DmsDataControl2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
    Dim DmsDataControl3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
    Me.RptQuotations = New DorleVo.DmsReport()
    Me.BtnDeleteQuotation = New DevExpress.XtraEditors.SimpleButton()
    Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
    Me.NewQuotePanel = New System.Windows.Forms.Panel()
    Me.BtnEmail = New DevExpress.XtraEditors.SimpleButton()
    Me.BtnPrint = New DevExpress.XtraEditors.SimpleButton()
    Me.GroupControl6 = New DorleVo.DmsGroupControl()
    Me.LblTotJob = New DevExpress.XtraEditors.LabelControl()
    Me.GroupControl5 = New DorleVo.DmsGroupControl()
    Me.LblVatJob = New DevExpress.XtraEditors.LabelControl()
    Me.GroupControl4 = New DorleVo.DmsGroupControl()
    Me.LblNetJob = New DevExpress.XtraEditors.LabelControl()
    Me.TabControl1 = New DorleVo.NavTabControl()
    Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
    Me.GroupBox7 = New DorleVo.DmsGroupControl()
    Me.DmsTextBox22 = New DorleVo.DmsTextBox()
    Me.DmsTextBox21 = New DorleVo.DmsTextBox()
    Me.DmsTextBox20 = New DorleVo.DmsTextBox()
    Me.Label26 = New DorleVo.DmsLabel()
    Me.Label25 = New DorleVo.DmsLabel()
    Me.Label24 = New DorleVo.DmsLabel()
    Me.Label22 = New DorleVo.DmsLabel()
    Me.DmsTextBox19 = New DorleVo.DmsTextBox()
    Me.txtCustomerName = New DorleVo.DmsTextBox()
    Me.Label1 = New DorleVo.DmsLabel()
    Me.GroupBox1 = New DorleVo.DmsGroupControl()
    Me.DmsLookup6 = New DorleVo.DmsLookup()
    Me.DmsTextBox12 = New DorleVo.DmsTextBox()
    Me.Label14 = New DorleVo.DmsLabel()
    Me.DmsTextBox11 = New DorleVo.DmsTextBox()
    Me.Label13 = New DorleVo.DmsLabel()
    Me.DmsTextBox10 = New DorleVo.DmsTextBox()
    Me.Label12 = New DorleVo.DmsLabel()
    Me.DmsTextBox9 = New DorleVo.DmsTextBox()
    Me.Label11 = New DorleVo.DmsLabel()
    Me.DmsTextBox8 = New DorleVo.DmsTextBox()
    Me.Label10 = New DorleVo.DmsLabel()
    Me.Label4 = New DorleVo.DmsLabel()
    Me.DmsTextBox5 = New DorleVo.DmsTextBox()
    Me.GroupControl2 = New DorleVo.DmsGroupControl()
    Me.tblServHist = New DorleVo.DmsReport()
    Me.tabQuotation = New DevExpress.XtraTab.XtraTabPage()
    Me.GroupControl3 = New DorleVo.DmsGroupControl()
    Me.GroupControl7 = New DorleVo.DmsGroupControl()
    Me.LblTotRequests = New DevExpress.XtraEditors.LabelControl()
    Me.GroupControl8 = New DorleVo.DmsGroupControl()
    Me.LblVatRequests = New DevExpress.XtraEditors.LabelControl()
    Me.GroupControl9 = New DorleVo.DmsGroupControl()
    Me.LblNetRequests = New DevExpress.XtraEditors.LabelControl()
    Me.DmsJobList = New PrilaTec.DmsJobList()
    Me.GroupControl1 = New DorleVo.DmsGroupControl()
    Me.RptPartsList = New DorleVo.DmsReport()
    Me.GroupControl10 = New DorleVo.DmsGroupControl()
    Me.LblTotParts = New DevExpress.XtraEditors.LabelControl()
    Me.BtnQuoteParts = New DevExpress.XtraEditors.SimpleButton()
    Me.GroupControl11 = New DorleVo.DmsGroupControl()
    Me.LblVatParts = New DevExpress.XtraEditors.LabelControl()
    Me.GroupControl12 = New DorleVo.DmsGroupControl()
    Me.LblNetParts = New DevExpress.XtraEditors.LabelControl()
    Me.btnConvert = New DevExpress.XtraEditors.SimpleButton()
    Me.BtnCloseScreen = New DevExpress.XtraEditors.SimpleButton()
    Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
    Me.NewQuotePanel.SuspendLayout()
    CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl6.SuspendLayout()
    CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl5.SuspendLayout()
    CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl4.SuspendLayout()
    CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabControl1.SuspendLayout()
    Me.tabDetails.SuspendLayout()
    CType(Me.GroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox7.SuspendLayout()
    CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox1.SuspendLayout()
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl2.SuspendLayout()
    Me.tabQuotation.SuspendLayout()
    CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl3.SuspendLayout()
    CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl7.SuspendLayout()
    CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl8.SuspendLayout()
    CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl9.SuspendLayout()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl1.SuspendLayout()
    CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl10.SuspendLayout()
    CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl11.SuspendLayout()
    CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl12.SuspendLayout()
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
    'RptQuotations
    '
    Me.RptQuotations.AllowColumnMove = True
    Me.RptQuotations.AllowSort = True
    Me.RptQuotations.AllowUpdate = False
    Me.RptQuotations.AllowUpdateOnBlur = False
    Me.RptQuotations.AlternatingRows = False
    Me.RptQuotations.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.RptQuotations.Appearance.BorderColor = System.Drawing.Color.Transparent
    Me.RptQuotations.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RptQuotations.Appearance.Options.UseBorderColor = True
    Me.RptQuotations.Appearance.Options.UseFont = True
    Me.RptQuotations.AutoFilter = True
    Me.RptQuotations.CacheResults = False
    Me.RptQuotations.CaptionHeight = 0
    Me.RptQuotations.CollapseColor = System.Drawing.Color.Empty
    Me.RptQuotations.ComboBoxSource = Nothing
    Me.RptQuotations.Cursor = System.Windows.Forms.Cursors.Default
    Me.RptQuotations.DataMember = ""
    Me.RptQuotations.DataSource = Nothing
    Me.RptQuotations.DataView = Nothing
    Me.RptQuotations.DisableDefaultRightClick = False
    DmsDataControl1.NoEvents = False
    DmsDataControl1.OperatingSilent = False
    DmsDataControl1.SessionId = Nothing
    Me.RptQuotations.DmsDataControl = DmsDataControl1
    Me.RptQuotations.ExpandColor = System.Drawing.Color.Empty
    Me.RptQuotations.ExportInProgress = False
    Me.RptQuotations.FetchRowStyles = False
    Me.RptQuotations.FilterBar = False
    Me.RptQuotations.GroupBar = False
    Me.RptQuotations.GroupByCaption = Nothing
    Me.RptQuotations.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SingleLine
    Me.RptQuotations.Heading = Nothing
    Me.RptQuotations.Location = New System.Drawing.Point(9, 9)
    Me.RptQuotations.LookupDataSource = Nothing
    Me.RptQuotations.MainViewStyle = DorleVo.DmsReport.ViewStyles.TreeList
    Me.RptQuotations.MarqueeStyle = Nothing
    Me.RptQuotations.MultiSelect = False
    Me.RptQuotations.Name = "RptQuotations"
    Me.RptQuotations.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
    Me.RptQuotations.ScrollTrack = False
    Me.RptQuotations.ShowSelectedCell = True
    Me.RptQuotations.Size = New System.Drawing.Size(1073, 670)
    Me.RptQuotations.SourceDataView = Nothing
    Me.RptQuotations.TabIndex = 2
    Me.RptQuotations.TimeAwareColouring = False
    Me.RptQuotations.ToolTipController = Nothing
    Me.RptQuotations.WrapCellPointer = False
    '
    'BtnDeleteQuotation
    '
    Me.BtnDeleteQuotation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnDeleteQuotation.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnDeleteQuotation.Appearance.Options.UseFont = True
    Me.BtnDeleteQuotation.Enabled = False
    Me.BtnDeleteQuotation.Location = New System.Drawing.Point(1112, 9)
    Me.BtnDeleteQuotation.Name = "BtnDeleteQuotation"
    Me.BtnDeleteQuotation.Size = New System.Drawing.Size(75, 23)
    Me.BtnDeleteQuotation.TabIndex = 9
    Me.BtnDeleteQuotation.Text = "Delete"
    '
    'btnClose
    '
    Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnClose.Appearance.Options.UseFont = True
    Me.btnClose.Location = New System.Drawing.Point(1112, 653)
    Me.btnClose.Name = "btnClose"
    Me.btnClose.Size = New System.Drawing.Size(75, 23)
    Me.btnClose.TabIndex = 7
    Me.btnClose.Text = "Close"
    '
    'NewQuotePanel
    '
    Me.NewQuotePanel.Controls.Add(Me.BtnEmail)
    Me.NewQuotePanel.Controls.Add(Me.BtnPrint)
    Me.NewQuotePanel.Controls.Add(Me.GroupControl6)
    Me.NewQuotePanel.Controls.Add(Me.GroupControl5)
    Me.NewQuotePanel.Controls.Add(Me.GroupControl4)
    Me.NewQuotePanel.Controls.Add(Me.TabControl1)
    Me.NewQuotePanel.Controls.Add(Me.btnConvert)
    Me.NewQuotePanel.Controls.Add(Me.BtnCloseScreen)
    Me.NewQuotePanel.Controls.Add(Me.BtnSave)
    Me.NewQuotePanel.Dock = System.Windows.Forms.DockStyle.Fill
    Me.NewQuotePanel.Location = New System.Drawing.Point(5, 0)
    Me.NewQuotePanel.Name = "NewQuotePanel"
    Me.NewQuotePanel.Size = New System.Drawing.Size(1205, 666)
    Me.NewQuotePanel.TabIndex = 10
    Me.NewQuotePanel.Visible = False
    '
    'BtnEmail
    '
    Me.BtnEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnEmail.Location = New System.Drawing.Point(494, 614)
    Me.BtnEmail.Name = "BtnEmail"
    Me.BtnEmail.Size = New System.Drawing.Size(45, 40)
    Me.BtnEmail.TabIndex = 43
    Me.BtnEmail.Text = "Email"
    '
    'BtnPrint
    '
    Me.BtnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnPrint.Location = New System.Drawing.Point(545, 614)
    Me.BtnPrint.Name = "BtnPrint"
    Me.BtnPrint.Size = New System.Drawing.Size(45, 40)
    Me.BtnPrint.TabIndex = 42
    Me.BtnPrint.Text = "Print"
    '
    'GroupControl6
    '
    Me.GroupControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.GroupControl6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupControl6.Appearance.Options.UseBackColor = True
    Me.GroupControl6.AppearanceCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
    Me.GroupControl6.AppearanceCaption.Options.UseFont = True
    Me.GroupControl6.Controls.Add(Me.LblTotJob)
    Me.GroupControl6.Location = New System.Drawing.Point(240, 612)
    Me.GroupControl6.Name = "GroupControl6"
    Me.GroupControl6.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupControl6.Size = New System.Drawing.Size(120, 46)
    Me.GroupControl6.TabIndex = 41
    Me.GroupControl6.Text = "Overall Total"
    '
    'LblTotJob
    '
    Me.LblTotJob.Location = New System.Drawing.Point(35, 24)
    Me.LblTotJob.Name = "LblTotJob"
    Me.LblTotJob.Size = New System.Drawing.Size(28, 13)
    Me.LblTotJob.TabIndex = 43
    Me.LblTotJob.Text = "£0.00"
    '
    'GroupControl5
    '
    Me.GroupControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.GroupControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupControl5.Appearance.Options.UseBackColor = True
    Me.GroupControl5.AppearanceCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
    Me.GroupControl5.AppearanceCaption.Options.UseFont = True
    Me.GroupControl5.Controls.Add(Me.LblVatJob)
    Me.GroupControl5.Location = New System.Drawing.Point(127, 612)
    Me.GroupControl5.Name = "GroupControl5"
    Me.GroupControl5.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupControl5.Size = New System.Drawing.Size(105, 46)
    Me.GroupControl5.TabIndex = 40
    Me.GroupControl5.Text = "Overall Vat"
    '
    'LblVatJob
    '
    Me.LblVatJob.Location = New System.Drawing.Point(31, 24)
    Me.LblVatJob.Name = "LblVatJob"
    Me.LblVatJob.Size = New System.Drawing.Size(28, 13)
    Me.LblVatJob.TabIndex = 42
    Me.LblVatJob.Text = "£0.00"
    '
    'GroupControl4
    '
    Me.GroupControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.GroupControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupControl4.Appearance.Options.UseBackColor = True
    Me.GroupControl4.AppearanceCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
    Me.GroupControl4.AppearanceCaption.Options.UseFont = True
    Me.GroupControl4.Controls.Add(Me.LblNetJob)
    Me.GroupControl4.Location = New System.Drawing.Point(9, 612)
    Me.GroupControl4.Name = "GroupControl4"
    Me.GroupControl4.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupControl4.Size = New System.Drawing.Size(110, 46)
    Me.GroupControl4.TabIndex = 39
    Me.GroupControl4.Text = "Overall Net"
    '
    'LblNetJob
    '
    Me.LblNetJob.Location = New System.Drawing.Point(31, 24)
    Me.LblNetJob.Name = "LblNetJob"
    Me.LblNetJob.Size = New System.Drawing.Size(28, 13)
    Me.LblNetJob.TabIndex = 0
    Me.LblNetJob.Text = "£0.00"
    '
    'TabControl1
    '
    Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
    Me.TabControl1.AppearancePage.Header.Options.UseFont = True
    Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
    Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
    Me.TabControl1.Location = New System.Drawing.Point(9, 9)
    Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.SelectedTabPage = Me.tabDetails
    Me.TabControl1.Size = New System.Drawing.Size(1186, 594)
    Me.TabControl1.TabIndex = 50
    Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDetails, Me.tabQuotation})
    '
    'tabDetails
    '
    Me.tabDetails.Appearance.PageClient.BackColor = System.Drawing.Color.White
    Me.tabDetails.Appearance.PageClient.Options.UseBackColor = True
    Me.tabDetails.Controls.Add(Me.GroupBox7)
    Me.tabDetails.Controls.Add(Me.GroupBox1)
    Me.tabDetails.Controls.Add(Me.GroupControl2)
    Me.tabDetails.Name = "tabDetails"
    Me.tabDetails.Size = New System.Drawing.Size(1182, 553)
    Me.tabDetails.Text = "Vehicle and Customer"
    '
    'GroupBox7
    '
    Me.GroupBox7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupBox7.Appearance.Options.UseBackColor = True
    Me.GroupBox7.Controls.Add(Me.DmsTextBox22)
    Me.GroupBox7.Controls.Add(Me.DmsTextBox21)
    Me.GroupBox7.Controls.Add(Me.DmsTextBox20)
    Me.GroupBox7.Controls.Add(Me.Label26)
    Me.GroupBox7.Controls.Add(Me.Label25)
    Me.GroupBox7.Controls.Add(Me.Label24)
    Me.GroupBox7.Controls.Add(Me.Label22)
    Me.GroupBox7.Controls.Add(Me.DmsTextBox19)
    Me.GroupBox7.Controls.Add(Me.txtCustomerName)
    Me.GroupBox7.Controls.Add(Me.Label1)
    Me.GroupBox7.Location = New System.Drawing.Point(9, 9)
    Me.GroupBox7.Name = "GroupBox7"
    Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupBox7.Size = New System.Drawing.Size(515, 160)
    Me.GroupBox7.TabIndex = 32
    Me.GroupBox7.Text = "Customer Details"
    '
    'DmsTextBox22
    '
    Me.DmsTextBox22.AIPrompt = ""
    Me.DmsTextBox22.Amc = 26
    Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox22.Appearance.Options.UseFont = True
    Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox22.DmsDataControl = Nothing
    Me.DmsTextBox22.Enabled = False
    Me.DmsTextBox22.HintText = ""
    Me.DmsTextBox22.IsModified = False
    Me.DmsTextBox22.IsSage = False
    Me.DmsTextBox22.Location = New System.Drawing.Point(328, 116)
    Me.DmsTextBox22.MultiLine = False
    Me.DmsTextBox22.MultiLineSeperator = "ü"
    Me.DmsTextBox22.Name = "DmsTextBox22"
    Me.DmsTextBox22.Padding = New System.Windows.Forms.Padding(1)
    Me.DmsTextBox22.Password = False
    Me.DmsTextBox22.ReadOnly = False
    Me.DmsTextBox22.RecordName = "CustomerDetails"
    Me.DmsTextBox22.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.DmsTextBox22.SelectionStart = 0
    Me.DmsTextBox22.Size = New System.Drawing.Size(176, 24)
    Me.DmsTextBox22.Svmc = 0
    Me.DmsTextBox22.TabIndex = 37
    Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.DmsString
    Me.DmsTextBox22.Vmc = 3
    Me.DmsTextBox22.WordWrap = False
    '
    'DmsTextBox21
    '
    Me.DmsTextBox21.AIPrompt = ""
    Me.DmsTextBox21.Amc = 26
    Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox21.Appearance.Options.UseFont = True
    Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox21.DmsDataControl = Nothing
    Me.DmsTextBox21.Enabled = False
    Me.DmsTextBox21.HintText = ""
    Me.DmsTextBox21.IsModified = False
    Me.DmsTextBox21.IsSage = False
    Me.DmsTextBox21.Location = New System.Drawing.Point(328, 87)
    Me.DmsTextBox21.MultiLine = False
    Me.DmsTextBox21.MultiLineSeperator = "ü"
    Me.DmsTextBox21.Name = "DmsTextBox21"
    Me.DmsTextBox21.Padding = New System.Windows.Forms.Padding(1)
    Me.DmsTextBox21.Password = False
    Me.DmsTextBox21.ReadOnly = False
    Me.DmsTextBox21.RecordName = "CustomerDetails"
    Me.DmsTextBox21.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.DmsTextBox21.SelectionStart = 0
    Me.DmsTextBox21.Size = New System.Drawing.Size(176, 24)
    Me.DmsTextBox21.Svmc = 0
    Me.DmsTextBox21.TabIndex = 36
    Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.DmsString
    Me.DmsTextBox21.Vmc = 5
    Me.DmsTextBox21.WordWrap = False
    '
    'DmsTextBox20
    '
    Me.DmsTextBox20.AIPrompt = ""
    Me.DmsTextBox20.Amc = 26
    Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox20.Appearance.Options.UseFont = True
    Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox20.DmsDataControl = Nothing
    Me.DmsTextBox20.Enabled = False
    Me.DmsTextBox20.HintText = ""
    Me.DmsTextBox20.IsModified = False
    Me.DmsTextBox20.IsSage = False
    Me.DmsTextBox20.Location = New System.Drawing.Point(328, 58)
    Me.DmsTextBox20.MultiLine = False
    Me.DmsTextBox20.MultiLineSeperator = "ü"
    Me.DmsTextBox20.Name = "DmsTextBox20"
    Me.DmsTextBox20.Padding = New System.Windows.Forms.Padding(1)
    Me.DmsTextBox20.Password = False
    Me.DmsTextBox20.ReadOnly = False
    Me.DmsTextBox20.RecordName = "CustomerDetails"
    Me.DmsTextBox20.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.DmsTextBox20.SelectionStart = 0
    Me.DmsTextBox20.Size = New System.Drawing.Size(176, 24)
    Me.DmsTextBox20.Svmc = 0
    Me.DmsTextBox20.TabIndex = 35
    Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.DmsString
    Me.DmsTextBox20.Vmc = 1
    Me.DmsTextBox20.WordWrap = False
    '
    'Label26
    '
    Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label26.ImageAlign = Nothing
    Me.Label26.Location = New System.Drawing.Point(264, 116)
    Me.Label26.Name = "Label26"
    Me.Label26.Size = New System.Drawing.Size(24, 13)
    Me.Label26.TabIndex = 34
    Me.Label26.Text = "Email"
    Me.Label26.TextAlign = Nothing
    '
    'Label25
    '
    Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label25.ImageAlign = Nothing
    Me.Label25.Location = New System.Drawing.Point(264, 87)
    Me.Label25.Name = "Label25"
    Me.Label25.Size = New System.Drawing.Size(30, 13)
    Me.Label25.TabIndex = 33
    Me.Label25.Text = "Mobile"
    Me.Label25.TextAlign = Nothing
    '
    'Label24
    '
    Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label24.ImageAlign = Nothing
    Me.Label24.Location = New System.Drawing.Point(264, 58)
    Me.Label24.Name = "Label24"
    Me.Label24.Size = New System.Drawing.Size(50, 13)
    Me.Label24.TabIndex = 32
    Me.Label24.Text = "Telephone"
    Me.Label24.TextAlign = Nothing
    '
    'Label22
    '
    Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label22.ImageAlign = Nothing
    Me.Label22.Location = New System.Drawing.Point(17, 58)
    Me.Label22.Name = "Label22"
    Me.Label22.Size = New System.Drawing.Size(39, 13)
    Me.Label22.TabIndex = 31
    Me.Label22.Text = "Address"
    Me.Label22.TextAlign = Nothing
    '
    'DmsTextBox19
    '
    Me.DmsTextBox19.AIPrompt = ""
    Me.DmsTextBox19.Amc = 24
    Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox19.Appearance.Options.UseFont = True
    Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox19.DmsDataControl = Nothing
    Me.DmsTextBox19.Enabled = False
    Me.DmsTextBox19.HintText = ""
    Me.DmsTextBox19.IsModified = False
    Me.DmsTextBox19.IsSage = False
    Me.DmsTextBox19.Location = New System.Drawing.Point(65, 58)
    Me.DmsTextBox19.MultiLine = True
    Me.DmsTextBox19.MultiLineSeperator = "ý"
    Me.DmsTextBox19.Name = "DmsTextBox19"
    Me.DmsTextBox19.Padding = New System.Windows.Forms.Padding(1)
    Me.DmsTextBox19.Password = False
    Me.DmsTextBox19.ReadOnly = False
    Me.DmsTextBox19.RecordName = "CustomerDetails"
    Me.DmsTextBox19.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.DmsTextBox19.SelectionStart = 0
    Me.DmsTextBox19.Size = New System.Drawing.Size(167, 88)
    Me.DmsTextBox19.Svmc = 0
    Me.DmsTextBox19.TabIndex = 30
    Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.DmsString
    Me.DmsTextBox19.Vmc = 0
    Me.DmsTextBox19.WordWrap = False
    '
    'txtCustomerName
    '
    Me.txtCustomerName.AIPrompt = ""
    Me.txtCustomerName.Amc = 14
    Me.txtCustomerName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtCustomerName.Appearance.Options.UseFont = True
    Me.txtCustomerName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.txtCustomerName.DmsDataControl = Nothing
    Me.txtCustomerName.Enabled = False
    Me.txtCustomerName.HintText = ""
    Me.txtCustomerName.IsModified = False
    Me.txtCustomerName.IsSage = False
    Me.txtCustomerName.Location = New System.Drawing.Point(65, 29)
    Me.txtCustomerName.MultiLine = False
    Me.txtCustomerName.MultiLineSeperator = "ü"
    Me.txtCustomerName.Name = "txtCustomerName"
    Me.txtCustomerName.Padding = New System.Windows.Forms.Padding(1)
    Me.txtCustomerName.Password = False
    Me.txtCustomerName.ReadOnly = False
    Me.txtCustomerName.RecordName = "CustomerDetails"
    Me.txtCustomerName.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.txtCustomerName.SelectionStart = 0
    Me.txtCustomerName.Size = New System.Drawing.Size(439, 24)
    Me.txtCustomerName.Svmc = 0
    Me.txtCustomerName.TabIndex = 17
    Me.txtCustomerName.Type = DorleVo.DmsTextBox.DataType.DmsString
    Me.txtCustomerName.Vmc = 0
    Me.txtCustomerName.WordWrap = False
    '
    'Label1
    '
    Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label1.ImageAlign = Nothing
    Me.Label1.Location = New System.Drawing.Point(17, 29)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(27, 13)
    Me.Label1.TabIndex = 20
    Me.Label1.Text = "Name"
    Me.Label1.TextAlign = Nothing
    '
    'GroupBox1
    '
    Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupBox1.Appearance.Options.UseBackColor = True
    Me.GroupBox1.Controls.Add(Me.DmsLookup6)
    Me.GroupBox1.Controls.Add(Me.DmsTextBox12)
    Me.GroupBox1.Controls.Add(Me.Label14)
    Me.GroupBox1.Controls.Add(Me.DmsTextBox11)
    Me.GroupBox1.Controls.Add(Me.Label13)
    Me.GroupBox1.Controls.Add(Me.DmsTextBox10)
    Me.GroupBox1.Controls.Add(Me.Label12)
    Me.GroupBox1.Controls.Add(Me.DmsTextBox9)
    Me.GroupBox1.Controls.Add(Me.Label11)
    Me.GroupBox1.Controls.Add(Me.DmsTextBox8)
    Me.GroupBox1.Controls.Add(Me.Label10)
    Me.GroupBox1.Controls.Add(Me.Label4)
    Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
    Me.GroupBox1.Location = New System.Drawing.Point(9, 179)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupBox1.Size = New System.Drawing.Size(515, 155)
    Me.GroupBox1.TabIndex = 33
    Me.GroupBox1.Text = "Vehicle Details"
    '
    'DmsLookup6
    '
    Me.DmsLookup6.AllowCreate = False
    Me.DmsLookup6.Amc = 40
    Me.DmsLookup6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsLookup6.Appearance.Options.UseFont = True
    Me.DmsLookup6.CacheResults = False
    Me.DmsLookup6.DefaultValue = ""
    Me.DmsLookup6.Description = Nothing
    Me.DmsLookup6.DmsDataControl = Nothing
    Me.DmsLookup6.DmsRecordName = "CustomerDetails"
    Me.DmsLookup6.Enabled = False
    Me.DmsLookup6.IsCompany = False
    Me.DmsLookup6.Location = New System.Drawing.Point(150, 120)
    Me.DmsLookup6.LookupAmc = "1"
    Me.DmsLookup6.LookupData = ""
    Me.DmsLookup6.LookupFileName = "DMS.TEXT"
    Me.DmsLookup6.LookupItemName = "MILEAGE.UNITS"
    Me.DmsLookup6.Name = "DmsLookup6"
    Me.DmsLookup6.Size = New System.Drawing.Size(66, 24)
    Me.DmsLookup6.Svmc = 0
    Me.DmsLookup6.TabIndex = 76
    Me.DmsLookup6.TabStop = False
    Me.DmsLookup6.Value = Nothing
    Me.DmsLookup6.Vmc = 0
    '
    'DmsTextBox12
    '
    Me.DmsTextBox12.AIPrompt = ""
    Me.DmsTextBox12.Amc = 6
    Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox12.Appearance.Options.UseFont = True
    Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox12.DmsDataControl = Nothing
    Me.DmsTextBox12.Enabled = False
    Me.DmsTextBox12.HintText = ""
    Me.DmsTextBox12.IsModified = False
    Me.DmsTextBox12.IsSage = False
    Me.DmsTextBox12.Location = New System.Drawing.Point(258, 120)
    Me.DmsTextBox12.MultiLine = False
    Me.DmsTextBox12.MultiLineSeperator = "ü"
    Me.DmsTextBox12.Name = "DmsTextBox12"
    Me.DmsTextBox12.Padding = New System.Windows.Forms.Padding(1)
    Me.DmsTextBox12.Password = False
    Me.DmsTextBox12.ReadOnly = False
    Me.DmsTextBox12.RecordName = "CustomerDetails"
    Me.DmsTextBox12.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.DmsTextBox12.SelectionStart = 0
    Me.DmsTextBox12.Size = New System.Drawing.Size(77, 24)
    Me.DmsTextBox12.Svmc = 0
    Me.DmsTextBox12.TabIndex = 32
    Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.DmsDate
    Me.DmsTextBox12.Vmc = 11
    Me.DmsTextBox12.WordWrap = False
    '
    'Label14
    '
    Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label14.ImageAlign = Nothing
    Me.Label14.Location = New System.Drawing.Point(230, 123)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(12, 13)
    Me.Label14.TabIndex = 31
    Me.Label14.Text = "on"
    Me.Label14.TextAlign = Nothing
    '
    'DmsTextBox11
    '
    Me.DmsTextBox11.AIPrompt = ""
    Me.DmsTextBox11.Amc = 6
    Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox11.Appearance.Options.UseFont = True
    Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox11.DmsDataControl = Nothing
    Me.DmsTextBox11.Enabled = False
    Me.DmsTextBox11.HintText = ""
    Me.DmsTextBox11.IsModified = False
    Me.DmsTextBox11.IsSage = False
    Me.DmsTextBox11.Location = New System.Drawing.Point(79, 120)
    Me.DmsTextBox11.MultiLine = False
    Me.DmsTextBox11.MultiLineSeperator = "ü"
    Me.DmsTextBox11.Name = "DmsTextBox11"
    Me.DmsTextBox11.Padding = New System.Windows.Forms.Padding(1)
    Me.DmsTextBox11.Password = False
    Me.DmsTextBox11.ReadOnly = False
    Me.DmsTextBox11.RecordName = "CustomerDetails"
    Me.DmsTextBox11.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.DmsTextBox11.SelectionStart = 0
    Me.DmsTextBox11.Size = New System.Drawing.Size(64, 24)
    Me.DmsTextBox11.Svmc = 0
    Me.DmsTextBox11.TabIndex = 30
    Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.DmsString
    Me.DmsTextBox11.Vmc = 10
    Me.DmsTextBox11.WordWrap = False
    '
    'Label13
    '
    Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label13.ImageAlign = Nothing
    Me.Label13.Location = New System.Drawing.Point(16, 122)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(36, 13)
    Me.Label13.TabIndex = 29
    Me.Label13.Text = "Mileage"
    Me.Label13.TextAlign = Nothing
    '
    'DmsTextBox10
    '
    Me.DmsTextBox10.AIPrompt = ""
    Me.DmsTextBox10.Amc = 6
    Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox10.Appearance.Options.UseFont = True
    Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox10.DmsDataControl = Nothing
    Me.DmsTextBox10.Enabled = False
    Me.DmsTextBox10.HintText = ""
    Me.DmsTextBox10.IsModified = False
    Me.DmsTextBox10.IsSage = False
    Me.DmsTextBox10.Location = New System.Drawing.Point(79, 88)
    Me.DmsTextBox10.MultiLine = False
    Me.DmsTextBox10.MultiLineSeperator = "ü"
    Me.DmsTextBox10.Name = "DmsTextBox10"
    Me.DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
    Me.DmsTextBox10.Password = False
    Me.DmsTextBox10.ReadOnly = False
    Me.DmsTextBox10.RecordName = "CustomerDetails"
    Me.DmsTextBox10.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.DmsTextBox10.SelectionStart = 0
    Me.DmsTextBox10.Size = New System.Drawing.Size(77, 24)
    Me.DmsTextBox10.Svmc = 0
    Me.DmsTextBox10.TabIndex = 28
    Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.DmsDate
    Me.DmsTextBox10.Vmc = 12
    Me.DmsTextBox10.WordWrap = False
    '
    'Label12
    '
    Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label12.ImageAlign = Nothing
    Me.Label12.Location = New System.Drawing.Point(16, 88)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(45, 13)
    Me.Label12.TabIndex = 27
    Me.Label12.Text = "Reg Date"
    Me.Label12.TextAlign = Nothing
    '
    'DmsTextBox9
    '
    Me.DmsTextBox9.AIPrompt = ""
    Me.DmsTextBox9.Amc = 6
    Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox9.Appearance.Options.UseFont = True
    Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox9.DmsDataControl = Nothing
    Me.DmsTextBox9.Enabled = False
    Me.DmsTextBox9.HintText = ""
    Me.DmsTextBox9.IsModified = False
    Me.DmsTextBox9.IsSage = False
    Me.DmsTextBox9.Location = New System.Drawing.Point(313, 58)
    Me.DmsTextBox9.MultiLine = False
    Me.DmsTextBox9.MultiLineSeperator = "ü"
    Me.DmsTextBox9.Name = "DmsTextBox9"
    Me.DmsTextBox9.Padding = New System.Windows.Forms.Padding(1)
    Me.DmsTextBox9.Password = False
    Me.DmsTextBox9.ReadOnly = False
    Me.DmsTextBox9.RecordName = "CustomerDetails"
    Me.DmsTextBox9.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.DmsTextBox9.SelectionStart = 0
    Me.DmsTextBox9.Size = New System.Drawing.Size(136, 24)
    Me.DmsTextBox9.Svmc = 0
    Me.DmsTextBox9.TabIndex = 26
    Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.DmsString
    Me.DmsTextBox9.Vmc = 17
    Me.DmsTextBox9.WordWrap = False
    '
    'Label11
    '
    Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label11.ImageAlign = Nothing
    Me.Label11.Location = New System.Drawing.Point(250, 58)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(52, 13)
    Me.Label11.TabIndex = 25
    Me.Label11.Text = "Chassis No"
    Me.Label11.TextAlign = Nothing
    '
    'DmsTextBox8
    '
    Me.DmsTextBox8.AIPrompt = ""
    Me.DmsTextBox8.Amc = 2
    Me.DmsTextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox8.Appearance.Options.UseFont = True
    Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox8.DmsDataControl = Nothing
    Me.DmsTextBox8.Enabled = False
    Me.DmsTextBox8.HintText = ""
    Me.DmsTextBox8.IsModified = False
    Me.DmsTextBox8.IsSage = False
    Me.DmsTextBox8.Location = New System.Drawing.Point(79, 28)
    Me.DmsTextBox8.MultiLine = False
    Me.DmsTextBox8.MultiLineSeperator = "ü"
    Me.DmsTextBox8.Name = "DmsTextBox8"
    Me.DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
    Me.DmsTextBox8.Password = False
    Me.DmsTextBox8.ReadOnly = False
    Me.DmsTextBox8.RecordName = "Temp"
    Me.DmsTextBox8.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.DmsTextBox8.SelectionStart = 0
    Me.DmsTextBox8.Size = New System.Drawing.Size(425, 24)
    Me.DmsTextBox8.Svmc = 0
    Me.DmsTextBox8.TabIndex = 24
    Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.DmsString
    Me.DmsTextBox8.Vmc = 0
    Me.DmsTextBox8.WordWrap = False
    '
    'Label10
    '
    Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label10.ImageAlign = Nothing
    Me.Label10.Location = New System.Drawing.Point(16, 28)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(33, 13)
    Me.Label10.TabIndex = 23
    Me.Label10.Text = "Vehicle"
    Me.Label10.TextAlign = Nothing
    '
    'Label4
    '
    Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label4.ImageAlign = Nothing
    Me.Label4.Location = New System.Drawing.Point(16, 58)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(35, 13)
    Me.Label4.TabIndex = 21
    Me.Label4.Text = "Reg No"
    Me.Label4.TextAlign = Nothing
    '
    'DmsTextBox5
    '
    Me.DmsTextBox5.AIPrompt = ""
    Me.DmsTextBox5.Amc = 6
    Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox5.Appearance.Options.UseFont = True
    Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.DmsTextBox5.DmsDataControl = Nothing
    Me.DmsTextBox5.Enabled = False
    Me.DmsTextBox5.HintText = ""
    Me.DmsTextBox5.IsModified = False
    Me.DmsTextBox5.IsSage = False
    Me.DmsTextBox5.Location = New System.Drawing.Point(79, 58)
    Me.DmsTextBox5.MultiLine = False
    Me.DmsTextBox5.MultiLineSeperator = "ü"
    Me.DmsTextBox5.Name = "DmsTextBox5"
    Me.DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
    Me.DmsTextBox5.Password = False
    Me.DmsTextBox5.ReadOnly = False
    Me.DmsTextBox5.RecordName = "CustomerDetails"
    Me.DmsTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.DmsTextBox5.SelectionStart = 0
    Me.DmsTextBox5.Size = New System.Drawing.Size(136, 24)
    Me.DmsTextBox5.Svmc = 0
    Me.DmsTextBox5.TabIndex = 22
    Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.DmsString
    Me.DmsTextBox5.Vmc = 3
    Me.DmsTextBox5.WordWrap = False
    '
    'GroupControl2
    '
    Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupControl2.Appearance.Options.UseBackColor = True
    Me.GroupControl2.Controls.Add(Me.tblServHist)
    Me.GroupControl2.Location = New System.Drawing.Point(541, 9)
    Me.GroupControl2.Name = "GroupControl2"
    Me.GroupControl2.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupControl2.Size = New System.Drawing.Size(654, 325)
    Me.GroupControl2.TabIndex = 36
    Me.GroupControl2.Text = "Service History"
    '
    'tblServHist
    '
    Me.tblServHist.AllowColumnMove = True
    Me.tblServHist.AllowSort = True
    Me.tblServHist.AllowUpdate = False
    Me.tblServHist.AllowUpdateOnBlur = False
    Me.tblServHist.AlternatingRows = False
    Me.tblServHist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.tblServHist.Appearance.BorderColor = System.Drawing.Color.Transparent
    Me.tblServHist.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tblServHist.Appearance.Options.UseBorderColor = True
    Me.tblServHist.Appearance.Options.UseFont = True
    Me.tblServHist.AutoFilter = True
    Me.tblServHist.CacheResults = False
    Me.tblServHist.CaptionHeight = 0
    Me.tblServHist.CollapseColor = System.Drawing.Color.Empty
    Me.tblServHist.ComboBoxSource = Nothing
    Me.tblServHist.Cursor = System.Windows.Forms.Cursors.Default
    Me.tblServHist.DataMember = ""
    Me.tblServHist.DataSource = Nothing
    Me.tblServHist.DataView = Nothing
    Me.tblServHist.DisableDefaultRightClick = False
    DmsDataControl2.NoEvents = False
    DmsDataControl2.OperatingSilent = False
    DmsDataControl2.SessionId = Nothing
    Me.tblServHist.DmsDataControl = DmsDataControl2
    Me.tblServHist.ExpandColor = System.Drawing.Color.Empty
    Me.tblServHist.ExportInProgress = False
    Me.tblServHist.FetchRowStyles = False
    Me.tblServHist.FilterBar = False
    Me.tblServHist.GroupBar = False
    Me.tblServHist.GroupByCaption = Nothing
    Me.tblServHist.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SingleLine
    Me.tblServHist.Heading = Nothing
    Me.tblServHist.Location = New System.Drawing.Point(9, 27)
    Me.tblServHist.LookupDataSource = Nothing
    Me.tblServHist.MainViewStyle = DorleVo.DmsReport.ViewStyles.TreeList
    Me.tblServHist.MarqueeStyle = Nothing
    Me.tblServHist.MultiSelect = False
    Me.tblServHist.Name = "tblServHist"
    Me.tblServHist.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
    Me.tblServHist.ScrollTrack = False
    Me.tblServHist.ShowSelectedCell = True
    Me.tblServHist.Size = New System.Drawing.Size(636, 286)
    Me.tblServHist.SourceDataView = Nothing
    Me.tblServHist.TabIndex = 3
    Me.tblServHist.TimeAwareColouring = False
    Me.tblServHist.ToolTipController = Nothing
    Me.tblServHist.WrapCellPointer = False
    '
    'tabQuotation
    '
    Me.tabQuotation.Appearance.PageClient.BackColor = System.Drawing.Color.White
    Me.tabQuotation.Appearance.PageClient.Options.UseBackColor = True
    Me.tabQuotation.Controls.Add(Me.GroupControl3)
    Me.tabQuotation.Controls.Add(Me.GroupControl1)
    Me.tabQuotation.Name = "tabQuotation"
    Me.tabQuotation.Size = New System.Drawing.Size(1182, 553)
    Me.tabQuotation.Text = "Requests and Parts"
    '
    'GroupControl3
    '
    Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupControl3.Appearance.Options.UseBackColor = True
    Me.GroupControl3.Controls.Add(Me.GroupControl7)
    Me.GroupControl3.Controls.Add(Me.GroupControl8)
    Me.GroupControl3.Controls.Add(Me.GroupControl9)
    Me.GroupControl3.Controls.Add(Me.DmsJobList)
    Me.GroupControl3.Location = New System.Drawing.Point(9, 9)
    Me.GroupControl3.Name = "GroupControl3"
    Me.GroupControl3.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupControl3.Size = New System.Drawing.Size(815, 535)
    Me.GroupControl3.TabIndex = 37
    Me.GroupControl3.Text = "Request(s)"
    '
    'GroupControl7
    '
    Me.GroupControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.GroupControl7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupControl7.Appearance.Options.UseBackColor = True
    Me.GroupControl7.Controls.Add(Me.LblTotRequests)
    Me.GroupControl7.Location = New System.Drawing.Point(217, 488)
    Me.GroupControl7.Name = "GroupControl7"
    Me.GroupControl7.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupControl7.Size = New System.Drawing.Size(92, 42)
    Me.GroupControl7.TabIndex = 44
    Me.GroupControl7.Text = "Total"
    '
    'LblTotRequests
    '
    Me.LblTotRequests.Location = New System.Drawing.Point(20, 24)
    Me.LblTotRequests.Name = "LblTotRequests"
    Me.LblTotRequests.Size = New System.Drawing.Size(28, 13)
    Me.LblTotRequests.TabIndex = 9
    Me.LblTotRequests.Text = "£0.00"
    '
    'GroupControl8
    '
    Me.GroupControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.GroupControl8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupControl8.Appearance.Options.UseBackColor = True
    Me.GroupControl8.Controls.Add(Me.LblVatRequests)
    Me.GroupControl8.Location = New System.Drawing.Point(111, 488)
    Me.GroupControl8.Name = "GroupControl8"
    Me.GroupControl8.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupControl8.Size = New System.Drawing.Size(92, 42)
    Me.GroupControl8.TabIndex = 43
    Me.GroupControl8.Text = "Vat"
    '
    'LblVatRequests
    '
    Me.LblVatRequests.Location = New System.Drawing.Point(24, 24)
    Me.LblVatRequests.Name = "LblVatRequests"
    Me.LblVatRequests.Size = New System.Drawing.Size(28, 13)
    Me.LblVatRequests.TabIndex = 8
    Me.LblVatRequests.Text = "£0.00"
    '
    'GroupControl9
    '
    Me.GroupControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.GroupControl9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupControl9.Appearance.Options.UseBackColor = True
    Me.GroupControl9.Controls.Add(Me.LblNetRequests)
    Me.GroupControl9.Location = New System.Drawing.Point(5, 488)
    Me.GroupControl9.Name = "GroupControl9"
    Me.GroupControl9.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupControl9.Size = New System.Drawing.Size(92, 42)
    Me.GroupControl9.TabIndex = 42
    Me.GroupControl9.Text = "Net"
    '
    'LblNetRequests
    '
    Me.LblNetRequests.Location = New System.Drawing.Point(21, 24)
    Me.LblNetRequests.Name = "LblNetRequests"
    Me.LblNetRequests.Size = New System.Drawing.Size(28, 13)
    Me.LblNetRequests.TabIndex = 5
    Me.LblNetRequests.Text = "£0.00"
    '
    'DmsJobList
    '
    Me.DmsJobList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DmsJobList.DmsDataControl = Nothing
    Me.DmsJobList.IsQuotation = False
    Me.DmsJobList.JobNo = Nothing
    Me.DmsJobList.Location = New System.Drawing.Point(9, 25)
    Me.DmsJobList.Name = "DmsJobList"
    Me.DmsJobList.RecordName = "Jobcard"
    Me.DmsJobList.Size = New System.Drawing.Size(795, 457)
    Me.DmsJobList.TabIndex = 4
    Me.DmsJobList.TechniciansOnly = False
    '
    'GroupControl1
    '
    Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupControl1.Appearance.Options.UseBackColor = True
    Me.GroupControl1.Controls.Add(Me.RptPartsList)
    Me.GroupControl1.Controls.Add(Me.GroupControl10)
    Me.GroupControl1.Controls.Add(Me.BtnQuoteParts)
    Me.GroupControl1.Controls.Add(Me.GroupControl11)
    Me.GroupControl1.Controls.Add(Me.GroupControl12)
    Me.GroupControl1.Location = New System.Drawing.Point(824, 9)
    Me.GroupControl1.Name = "GroupControl1"
    Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupControl1.Size = New System.Drawing.Size(355, 535)
    Me.GroupControl1.TabIndex = 35
    Me.GroupControl1.Text = "Parts List"
    '
    'RptPartsList
    '
    Me.RptPartsList.AllowColumnMove = True
    Me.RptPartsList.AllowSort = True
    Me.RptPartsList.AllowUpdate = False
    Me.RptPartsList.AllowUpdateOnBlur = False
    Me.RptPartsList.AlternatingRows = False
    Me.RptPartsList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.RptPartsList.Appearance.BorderColor = System.Drawing.Color.Transparent
    Me.RptPartsList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RptPartsList.Appearance.Options.UseBorderColor = True
    Me.RptPartsList.Appearance.Options.UseFont = True
    Me.RptPartsList.AutoFilter = True
    Me.RptPartsList.CacheResults = False
    Me.RptPartsList.CaptionHeight = 0
    Me.RptPartsList.CollapseColor = System.Drawing.Color.Empty
    Me.RptPartsList.ComboBoxSource = Nothing
    Me.RptPartsList.Cursor = System.Windows.Forms.Cursors.Default
    Me.RptPartsList.DataMember = ""
    Me.RptPartsList.DataSource = Nothing
    Me.RptPartsList.DataView = Nothing
    Me.RptPartsList.DisableDefaultRightClick = False
    DmsDataControl3.NoEvents = False
    DmsDataControl3.OperatingSilent = False
    DmsDataControl3.SessionId = Nothing
    Me.RptPartsList.DmsDataControl = DmsDataControl3
    Me.RptPartsList.ExpandColor = System.Drawing.Color.Empty
    Me.RptPartsList.ExportInProgress = False
    Me.RptPartsList.FetchRowStyles = False
    Me.RptPartsList.FilterBar = False
    Me.RptPartsList.GroupBar = False
    Me.RptPartsList.GroupByCaption = Nothing
    Me.RptPartsList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SingleLine
    Me.RptPartsList.Heading = Nothing
    Me.RptPartsList.Location = New System.Drawing.Point(9, 27)
    Me.RptPartsList.LookupDataSource = Nothing
    Me.RptPartsList.MainViewStyle = DorleVo.DmsReport.ViewStyles.TreeList
    Me.RptPartsList.MarqueeStyle = Nothing
    Me.RptPartsList.MultiSelect = False
    Me.RptPartsList.Name = "RptPartsList"
    Me.RptPartsList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
    Me.RptPartsList.ScrollTrack = False
    Me.RptPartsList.ShowSelectedCell = True
    Me.RptPartsList.Size = New System.Drawing.Size(341, 423)
    Me.RptPartsList.SourceDataView = Nothing
    Me.RptPartsList.TabIndex = 49
    Me.RptPartsList.TimeAwareColouring = False
    Me.RptPartsList.ToolTipController = Nothing
    Me.RptPartsList.WrapCellPointer = False
    '
    'GroupControl10
    '
    Me.GroupControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.GroupControl10.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupControl10.Appearance.Options.UseBackColor = True
    Me.GroupControl10.Controls.Add(Me.LblTotParts)
    Me.GroupControl10.Location = New System.Drawing.Point(238, 488)
    Me.GroupControl10.Name = "GroupControl10"
    Me.GroupControl10.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupControl10.Size = New System.Drawing.Size(92, 42)
    Me.GroupControl10.TabIndex = 48
    Me.GroupControl10.Text = "Total"
    '
    'LblTotParts
    '
    Me.LblTotParts.Location = New System.Drawing.Point(25, 24)
    Me.LblTotParts.Name = "LblTotParts"
    Me.LblTotParts.Size = New System.Drawing.Size(28, 13)
    Me.LblTotParts.TabIndex = 44
    Me.LblTotParts.Text = "£0.00"
    '
    'BtnQuoteParts
    '
    Me.BtnQuoteParts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnQuoteParts.Location = New System.Drawing.Point(9, 456)
    Me.BtnQuoteParts.Name = "BtnQuoteParts"
    Me.BtnQuoteParts.Size = New System.Drawing.Size(336, 23)
    Me.BtnQuoteParts.TabIndex = 39
    Me.BtnQuoteParts.Text = "Quote Parts"
    '
    'GroupControl11
    '
    Me.GroupControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.GroupControl11.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupControl11.Appearance.Options.UseBackColor = True
    Me.GroupControl11.Controls.Add(Me.LblVatParts)
    Me.GroupControl11.Location = New System.Drawing.Point(132, 488)
    Me.GroupControl11.Name = "GroupControl11"
    Me.GroupControl11.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupControl11.Size = New System.Drawing.Size(92, 42)
    Me.GroupControl11.TabIndex = 47
    Me.GroupControl11.Text = "Vat"
    '
    'LblVatParts
    '
    Me.LblVatParts.Location = New System.Drawing.Point(26, 24)
    Me.LblVatParts.Name = "LblVatParts"
    Me.LblVatParts.Size = New System.Drawing.Size(28, 13)
    Me.LblVatParts.TabIndex = 42
    Me.LblVatParts.Text = "£0.00"
    '
    'GroupControl12
    '
    Me.GroupControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.GroupControl12.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
    Me.GroupControl12.Appearance.Options.UseBackColor = True
    Me.GroupControl12.Controls.Add(Me.LblNetParts)
    Me.GroupControl12.Location = New System.Drawing.Point(28, 488)
    Me.GroupControl12.Name = "GroupControl12"
    Me.GroupControl12.Padding = New System.Windows.Forms.Padding(2)
    Me.GroupControl12.Size = New System.Drawing.Size(92, 42)
    Me.GroupControl12.TabIndex = 46
    Me.GroupControl12.Text = "Net"
    '
    'LblNetParts
    '
    Me.LblNetParts.Location = New System.Drawing.Point(24, 24)
    Me.LblNetParts.Name = "LblNetParts"
    Me.LblNetParts.Size = New System.Drawing.Size(28, 13)
    Me.LblNetParts.TabIndex = 40
    Me.LblNetParts.Text = "£0.00"
    '
    'btnConvert
    '
    Me.btnConvert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnConvert.Location = New System.Drawing.Point(606, 614)
    Me.btnConvert.Name = "btnConvert"
    Me.btnConvert.Size = New System.Drawing.Size(135, 40)
    Me.btnConvert.TabIndex = 34
    Me.btnConvert.Text = "Convert to job"
    Me.btnConvert.Visible = False
    '
    'BtnCloseScreen
    '
    Me.BtnCloseScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnCloseScreen.Location = New System.Drawing.Point(948, 614)
    Me.BtnCloseScreen.Name = "BtnCloseScreen"
    Me.BtnCloseScreen.Size = New System.Drawing.Size(75, 40)
    Me.BtnCloseScreen.TabIndex = 7
    Me.BtnCloseScreen.Text = "Close"
    '
    'BtnSave
    '
    Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnSave.Location = New System.Drawing.Point(1046, 614)
    Me.BtnSave.Name = "BtnSave"
    Me.BtnSave.Size = New System.Drawing.Size(75, 40)
    Me.BtnSave.TabIndex = 6
    Me.BtnSave.Text = "Save"
    '
    'frmWorkshopQuotation
    '
    Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
    Me.Appearance.Options.UseBackColor = True
    Me.Appearance.Options.UseFont = True
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1210, 688)
    Me.Controls.Add(Me.NewQuotePanel)
    Me.Controls.Add(Me.BtnDeleteQuotation)
    Me.Controls.Add(Me.RptQuotations)
    Me.Controls.Add(Me.btnClose)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.IconOptions.Icon = CType(resources.GetObject("frmWorkshopQuotation.IconOptions.Icon"), System.Drawing.Icon)
    Me.IconOptions.SvgImage = CType(resources.GetObject("frmWorkshopQuotation.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
    Me.LookAndFeel.SkinName = "Office 2010 Blue"
    Me.LookAndFeel.UseDefaultLookAndFeel = False
    Me.Name = "frmWorkshopQuotation"
    Me.Text = "Workshop Quotation [BR: 0 CO: ]"
    Me.Controls.SetChildIndex(Me.btnClose, 0)
    Me.Controls.SetChildIndex(Me.RptQuotations, 0)
    Me.Controls.SetChildIndex(Me.BtnDeleteQuotation, 0)
    Me.Controls.SetChildIndex(Me.NewQuotePanel, 0)
    Me.NewQuotePanel.ResumeLayout(False)
    CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl6.ResumeLayout(False)
    Me.GroupControl6.PerformLayout()
    CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl5.ResumeLayout(False)
    Me.GroupControl5.PerformLayout()
    CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl4.ResumeLayout(False)
    Me.GroupControl4.PerformLayout()
    CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabControl1.ResumeLayout(False)
    Me.tabDetails.ResumeLayout(False)
    CType(Me.GroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox7.ResumeLayout(False)
    Me.GroupBox7.PerformLayout()
    CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl2.ResumeLayout(False)
    Me.tabQuotation.ResumeLayout(False)
    CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl3.ResumeLayout(False)
    CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl7.ResumeLayout(False)
    Me.GroupControl7.PerformLayout()
    CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl8.ResumeLayout(False)
    Me.GroupControl8.PerformLayout()
    CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl9.ResumeLayout(False)
    Me.GroupControl9.PerformLayout()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl1.ResumeLayout(False)
    CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl10.ResumeLayout(False)
    Me.GroupControl10.PerformLayout()
    CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl11.ResumeLayout(False)
    Me.GroupControl11.PerformLayout()
    CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl12.ResumeLayout(False)
    Me.GroupControl12.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents RptQuotations As DorleVo.DmsReport
  Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents NewQuotePanel As Panel
  Friend WithEvents tblServHist As DorleVo.DmsReport
  Friend WithEvents DmsJobList As DmsJobList
  Friend WithEvents BtnCloseScreen As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents GroupBox7 As DorleVo.DmsGroupControl
  Friend WithEvents DmsTextBox22 As DorleVo.DmsTextBox
  Friend WithEvents DmsTextBox21 As DorleVo.DmsTextBox
  Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBox
  Friend WithEvents Label26 As DorleVo.DmsLabel
  Friend WithEvents Label25 As DorleVo.DmsLabel
  Friend WithEvents Label24 As DorleVo.DmsLabel
  Friend WithEvents Label22 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
  Friend WithEvents txtCustomerName As DorleVo.DmsTextBox
  Friend WithEvents Label1 As DorleVo.DmsLabel
  Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
  Friend WithEvents DmsLookup6 As DorleVo.DmsLookup
  Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
  Friend WithEvents Label14 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
  Friend WithEvents Label13 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
  Friend WithEvents Label12 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
  Friend WithEvents Label11 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
  Friend WithEvents Label10 As DorleVo.DmsLabel
  Friend WithEvents Label4 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
  Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
  Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
  Public WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
  Public WithEvents btnConvert As DevExpress.XtraEditors.SimpleButton
  Public WithEvents BtnDeleteQuotation As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
  Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
  Friend WithEvents GroupControl6 As DorleVo.DmsGroupControl
  Friend WithEvents GroupControl5 As DorleVo.DmsGroupControl
  Friend WithEvents GroupControl4 As DorleVo.DmsGroupControl
  Friend WithEvents LblTotJob As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LblVatJob As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LblNetJob As DevExpress.XtraEditors.LabelControl
  Public WithEvents BtnQuoteParts As DevExpress.XtraEditors.SimpleButton
  Public WithEvents BtnPrint As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents LblTotRequests As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LblNetRequests As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LblTotParts As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LblVatParts As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LblNetParts As DevExpress.XtraEditors.LabelControl
  Friend WithEvents GroupControl7 As DorleVo.DmsGroupControl
  Friend WithEvents GroupControl8 As DorleVo.DmsGroupControl
  Friend WithEvents LblVatRequests As DevExpress.XtraEditors.LabelControl
  Friend WithEvents GroupControl9 As DorleVo.DmsGroupControl
  Friend WithEvents GroupControl10 As DorleVo.DmsGroupControl
  Friend WithEvents GroupControl11 As DorleVo.DmsGroupControl
  Friend WithEvents GroupControl12 As DorleVo.DmsGroupControl
  Friend WithEvents RptPartsList As DorleVo.DmsReport
  Public WithEvents BtnEmail As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents TabControl1 As DorleVo.NavTabControl
  Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
  Friend WithEvents tabQuotation As DevExpress.XtraTab.XtraTabPage
End Class
