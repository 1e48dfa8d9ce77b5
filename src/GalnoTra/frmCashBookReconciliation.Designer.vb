<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashBookReconciliation
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents txtClosingBalance As DorleVo.DmsTextBox
    Friend WithEvents txtOpeningBalance As DorleVo.DmsTextBox
    Friend WithEvents txtClosingDate As DorleVo.DmsTextBox
    Friend WithEvents txtOpeningDate As DorleVo.DmsTextBox
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents btnRefresh As DorleVo.DmsButton
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tbUnreconciled As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbReconciled As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptUnreconciled As DorleVo.DmsReport
    Friend WithEvents rptReconciled As DorleVo.DmsReport
    Friend WithEvents btnPrint As DorleVo.DmsButton
    Friend WithEvents btnChangeDates As DorleVo.DmsButton
    Friend WithEvents btnExportUnreconciled As DorleVo.DmsButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCashBookReconciliation))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        GroupBox1 = New DorleVo.DmsGroupControl()
        btnChangeDates = New DorleVo.DmsButton()
        btnSearch = New DorleVo.DmsButton()
        DmsTextBox5 = New DorleVo.DmsTextBox()
        Label5 = New Label()
        btnClose = New DorleVo.DmsButton()
        txtClosingBalance = New DorleVo.DmsTextBox()
        txtOpeningBalance = New DorleVo.DmsTextBox()
        txtClosingDate = New DorleVo.DmsTextBox()
        txtOpeningDate = New DorleVo.DmsTextBox()
        Label4 = New Label()
        Label3 = New Label()
        Label2 = New Label()
        Label1 = New Label()
        btnRefresh = New DorleVo.DmsButton()
        TabControl1 = New DorleVo.NavTabControl()
        tbUnreconciled = New DevExpress.XtraTab.XtraTabPage()
        rptUnreconciled = New DorleVo.DmsReport()
        tbReconciled = New DevExpress.XtraTab.XtraTabPage()
        rptReconciled = New DorleVo.DmsReport()
        btnPrint = New DorleVo.DmsButton()
        btnExportUnreconciled = New DorleVo.DmsButton()
        CType(GroupBox1, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox1.SuspendLayout()
        CType(TabControl1, ComponentModel.ISupportInitialize).BeginInit()
        TabControl1.SuspendLayout()
        tbUnreconciled.SuspendLayout()
        tbReconciled.SuspendLayout()
        SuspendLayout()
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), ImageListStreamer)
        imgIcons.Images.SetKeyName(0, "")
        imgIcons.Images.SetKeyName(1, "")
        imgIcons.Images.SetKeyName(2, "")
        imgIcons.Images.SetKeyName(3, "")
        imgIcons.Images.SetKeyName(4, "")
        imgIcons.Images.SetKeyName(5, "")
        imgIcons.Images.SetKeyName(6, "")
        imgIcons.Images.SetKeyName(7, "")
        imgIcons.Images.SetKeyName(8, "")
        imgIcons.Images.SetKeyName(9, "")
        imgIcons.Images.SetKeyName(10, "")
        imgIcons.Images.SetKeyName(11, "")
        imgIcons.Images.SetKeyName(12, "")
        imgIcons.Images.SetKeyName(13, "")
        imgIcons.Images.SetKeyName(14, "")
        imgIcons.Images.SetKeyName(15, "")
        imgIcons.Images.SetKeyName(16, "")
        imgIcons.Images.SetKeyName(17, "")
        imgIcons.Images.SetKeyName(18, "")
        imgIcons.Images.SetKeyName(19, "")
        imgIcons.Images.SetKeyName(20, "")
        imgIcons.Images.SetKeyName(21, "")
        imgIcons.Images.SetKeyName(22, "")
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        GroupBox1.Appearance.BackColor = Color.FromArgb(CByte(245), CByte(250), CByte(255))
        GroupBox1.Appearance.Options.UseBackColor = True
        GroupBox1.Controls.Add(btnChangeDates)
        GroupBox1.Controls.Add(btnSearch)
        GroupBox1.Controls.Add(DmsTextBox5)
        GroupBox1.Controls.Add(Label5)
        GroupBox1.Controls.Add(btnClose)
        GroupBox1.Controls.Add(txtClosingBalance)
        GroupBox1.Controls.Add(txtOpeningBalance)
        GroupBox1.Controls.Add(txtClosingDate)
        GroupBox1.Controls.Add(txtOpeningDate)
        GroupBox1.Controls.Add(Label4)
        GroupBox1.Controls.Add(Label3)
        GroupBox1.Controls.Add(Label2)
        GroupBox1.Controls.Add(Label1)
        GroupBox1.Location = New Point(9, 9)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Padding = New Padding(2)
        GroupBox1.Size = New Size(965, 100)
        GroupBox1.TabIndex = 1
        GroupBox1.Text = "Bank Details"
        ' 
        ' btnChangeDates
        ' 
        btnChangeDates.Appearance.BackColor = Color.Transparent
        btnChangeDates.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnChangeDates.Appearance.ForeColor = Color.Black
        btnChangeDates.Appearance.Options.UseBackColor = True
        btnChangeDates.Appearance.Options.UseFont = True
        btnChangeDates.Appearance.Options.UseForeColor = True
        btnChangeDates.DefaultButton = False
        btnChangeDates.DmsDataControl = Nothing
        btnChangeDates.FlatStyle = FlatStyle.Flat
        btnChangeDates.Location = New Point(647, 70)
        btnChangeDates.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnChangeDates.Name = "btnChangeDates"
        btnChangeDates.Size = New Size(104, 23)
        btnChangeDates.TabIndex = 15
        btnChangeDates.Text = "Change Dates"
        btnChangeDates.UseVisualStyleBackColor = False
        ' 
        ' btnSearch
        ' 
        btnSearch.Appearance.BackColor = Color.Transparent
        btnSearch.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnSearch.Appearance.ForeColor = Color.Black
        btnSearch.Appearance.Options.UseBackColor = True
        btnSearch.Appearance.Options.UseFont = True
        btnSearch.Appearance.Options.UseForeColor = True
        btnSearch.DefaultButton = False
        btnSearch.DmsDataControl = Nothing
        btnSearch.FlatStyle = FlatStyle.Flat
        btnSearch.Location = New Point(785, 31)
        btnSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnSearch.Name = "btnSearch"
        btnSearch.Size = New Size(75, 23)
        btnSearch.TabIndex = 6
        btnSearch.Text = "Search"
        btnSearch.UseVisualStyleBackColor = False
        ' 
        ' DmsTextBox5
        ' 
        DmsTextBox5.AIPrompt = ""
        DmsTextBox5.Amc = 13S
        DmsTextBox5.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DmsTextBox5.Appearance.Options.UseFont = True
        DmsTextBox5.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox5.DmsDataControl = Nothing
        DmsTextBox5.Enabled = False
        DmsTextBox5.HintText = ""
        DmsTextBox5.IsModified = False
        DmsTextBox5.IsSage = False
        DmsTextBox5.Location = New Point(647, 31)
        DmsTextBox5.MultiLine = False
        DmsTextBox5.MultiLineSeperator = "ü"
        DmsTextBox5.Name = "DmsTextBox5"
        DmsTextBox5.Password = False
        DmsTextBox5.ReadOnly = False
        DmsTextBox5.RecordName = "CashBookHeader"
        DmsTextBox5.SelectionStart = 0
        DmsTextBox5.Size = New Size(104, 24)
        DmsTextBox5.Svmc = 0S
        DmsTextBox5.TabIndex = 5
        DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.NumberType
        DmsTextBox5.Vmc = 0S
        DmsTextBox5.WordWrap = False
        ' 
        ' Label5
        ' 
        Label5.ForeColor = Color.DarkBlue
        Label5.Location = New Point(563, 31)
        Label5.Name = "Label5"
        Label5.Size = New Size(67, 23)
        Label5.TabIndex = 9
        Label5.Text = "Outstanding"
        ' 
        ' btnClose
        ' 
        btnClose.Appearance.BackColor = Color.Transparent
        btnClose.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnClose.Appearance.ForeColor = Color.Black
        btnClose.Appearance.Options.UseBackColor = True
        btnClose.Appearance.Options.UseFont = True
        btnClose.Appearance.Options.UseForeColor = True
        btnClose.DefaultButton = False
        btnClose.DmsDataControl = Nothing
        btnClose.FlatStyle = FlatStyle.Flat
        btnClose.Location = New Point(785, 62)
        btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnClose.Name = "btnClose"
        btnClose.Size = New Size(75, 23)
        btnClose.TabIndex = 7
        btnClose.Text = "Save"
        btnClose.UseVisualStyleBackColor = False
        ' 
        ' txtClosingBalance
        ' 
        txtClosingBalance.AIPrompt = ""
        txtClosingBalance.Amc = 5S
        txtClosingBalance.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtClosingBalance.Appearance.Options.UseFont = True
        txtClosingBalance.AutoSizeMode = AutoSizeMode.GrowAndShrink
        txtClosingBalance.DmsDataControl = Nothing
        txtClosingBalance.HintText = ""
        txtClosingBalance.IsModified = False
        txtClosingBalance.IsSage = False
        txtClosingBalance.Location = New Point(394, 60)
        txtClosingBalance.MultiLine = False
        txtClosingBalance.MultiLineSeperator = "ü"
        txtClosingBalance.Name = "txtClosingBalance"
        txtClosingBalance.Password = False
        txtClosingBalance.ReadOnly = False
        txtClosingBalance.RecordName = "CashBookHeader"
        txtClosingBalance.SelectionStart = 0
        txtClosingBalance.Size = New Size(104, 24)
        txtClosingBalance.Svmc = 0S
        txtClosingBalance.TabIndex = 4
        txtClosingBalance.Type = DorleVo.DmsTextBox.DataType.NumberType
        txtClosingBalance.Vmc = 0S
        txtClosingBalance.WordWrap = False
        ' 
        ' txtOpeningBalance
        ' 
        txtOpeningBalance.AIPrompt = ""
        txtOpeningBalance.Amc = 3S
        txtOpeningBalance.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtOpeningBalance.Appearance.Options.UseFont = True
        txtOpeningBalance.AutoSizeMode = AutoSizeMode.GrowAndShrink
        txtOpeningBalance.DmsDataControl = Nothing
        txtOpeningBalance.HintText = ""
        txtOpeningBalance.IsModified = False
        txtOpeningBalance.IsSage = False
        txtOpeningBalance.Location = New Point(120, 60)
        txtOpeningBalance.MultiLine = False
        txtOpeningBalance.MultiLineSeperator = "ü"
        txtOpeningBalance.Name = "txtOpeningBalance"
        txtOpeningBalance.Password = False
        txtOpeningBalance.ReadOnly = False
        txtOpeningBalance.RecordName = "CashBookHeader"
        txtOpeningBalance.SelectionStart = 0
        txtOpeningBalance.Size = New Size(104, 24)
        txtOpeningBalance.Svmc = 0S
        txtOpeningBalance.TabIndex = 2
        txtOpeningBalance.Type = DorleVo.DmsTextBox.DataType.NumberType
        txtOpeningBalance.Vmc = 0S
        txtOpeningBalance.WordWrap = False
        ' 
        ' txtClosingDate
        ' 
        txtClosingDate.AIPrompt = ""
        txtClosingDate.Amc = 4S
        txtClosingDate.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtClosingDate.Appearance.Options.UseFont = True
        txtClosingDate.AutoSizeMode = AutoSizeMode.GrowAndShrink
        txtClosingDate.DmsDataControl = Nothing
        txtClosingDate.HintText = ""
        txtClosingDate.IsModified = False
        txtClosingDate.IsSage = False
        txtClosingDate.Location = New Point(394, 30)
        txtClosingDate.MultiLine = False
        txtClosingDate.MultiLineSeperator = "ü"
        txtClosingDate.Name = "txtClosingDate"
        txtClosingDate.Password = False
        txtClosingDate.ReadOnly = False
        txtClosingDate.RecordName = "CashBookHeader"
        txtClosingDate.SelectionStart = 0
        txtClosingDate.Size = New Size(104, 24)
        txtClosingDate.Svmc = 0S
        txtClosingDate.TabIndex = 3
        txtClosingDate.Type = DorleVo.DmsTextBox.DataType.DateType
        txtClosingDate.Vmc = 0S
        txtClosingDate.WordWrap = False
        ' 
        ' txtOpeningDate
        ' 
        txtOpeningDate.AIPrompt = ""
        txtOpeningDate.Amc = 2S
        txtOpeningDate.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtOpeningDate.Appearance.Options.UseFont = True
        txtOpeningDate.AutoSizeMode = AutoSizeMode.GrowAndShrink
        txtOpeningDate.DmsDataControl = Nothing
        txtOpeningDate.HintText = ""
        txtOpeningDate.IsModified = False
        txtOpeningDate.IsSage = False
        txtOpeningDate.Location = New Point(120, 31)
        txtOpeningDate.MultiLine = False
        txtOpeningDate.MultiLineSeperator = "ü"
        txtOpeningDate.Name = "txtOpeningDate"
        txtOpeningDate.Password = False
        txtOpeningDate.ReadOnly = False
        txtOpeningDate.RecordName = "CashBookHeader"
        txtOpeningDate.SelectionStart = 0
        txtOpeningDate.Size = New Size(104, 23)
        txtOpeningDate.Svmc = 0S
        txtOpeningDate.TabIndex = 1
        txtOpeningDate.Type = DorleVo.DmsTextBox.DataType.DateType
        txtOpeningDate.Vmc = 0S
        txtOpeningDate.WordWrap = False
        ' 
        ' Label4
        ' 
        Label4.ForeColor = Color.DarkBlue
        Label4.Location = New Point(298, 60)
        Label4.Name = "Label4"
        Label4.Size = New Size(84, 23)
        Label4.TabIndex = 3
        Label4.Text = "Closing Balance"
        ' 
        ' Label3
        ' 
        Label3.ForeColor = Color.DarkBlue
        Label3.Location = New Point(298, 31)
        Label3.Name = "Label3"
        Label3.Size = New Size(69, 23)
        Label3.TabIndex = 2
        Label3.Text = "Closing Date"
        ' 
        ' Label2
        ' 
        Label2.ForeColor = Color.DarkBlue
        Label2.Location = New Point(19, 61)
        Label2.Name = "Label2"
        Label2.Size = New Size(98, 23)
        Label2.TabIndex = 1
        Label2.Text = "Opening Balance"
        ' 
        ' Label1
        ' 
        Label1.ForeColor = Color.DarkBlue
        Label1.Location = New Point(19, 31)
        Label1.Name = "Label1"
        Label1.Size = New Size(76, 23)
        Label1.TabIndex = 0
        Label1.Text = "Opening Date"
        ' 
        ' btnRefresh
        ' 
        btnRefresh.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        btnRefresh.Appearance.BackColor = Color.Transparent
        btnRefresh.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnRefresh.Appearance.ForeColor = Color.Black
        btnRefresh.Appearance.Options.UseBackColor = True
        btnRefresh.Appearance.Options.UseFont = True
        btnRefresh.Appearance.Options.UseForeColor = True
        btnRefresh.DefaultButton = False
        btnRefresh.DmsDataControl = Nothing
        btnRefresh.FlatStyle = FlatStyle.Flat
        btnRefresh.Location = New Point(890, 511)
        btnRefresh.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnRefresh.Name = "btnRefresh"
        btnRefresh.Size = New Size(75, 23)
        btnRefresh.TabIndex = 11
        btnRefresh.Text = "Refresh"
        btnRefresh.UseVisualStyleBackColor = False
        ' 
        ' TabControl1
        ' 
        TabControl1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        TabControl1.AppearancePage.Header.Font = New Font("Segoe UI", 9F)
        TabControl1.AppearancePage.Header.Options.UseFont = True
        TabControl1.AppearancePage.HeaderActive.Font = New Font("Segoe UI", 9F)
        TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        TabControl1.Location = New Point(9, 115)
        TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedTabPage = tbUnreconciled
        TabControl1.Size = New Size(969, 381)
        TabControl1.TabIndex = 8
        TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {tbUnreconciled, tbReconciled})
        ' 
        ' tbUnreconciled
        ' 
        tbUnreconciled.Appearance.PageClient.BackColor = Color.FromArgb(CByte(245), CByte(250), CByte(255))
        tbUnreconciled.Appearance.PageClient.Options.UseBackColor = True
        tbUnreconciled.Controls.Add(rptUnreconciled)
        tbUnreconciled.Name = "tbUnreconciled"
        tbUnreconciled.Size = New Size(965, 353)
        tbUnreconciled.Text = "UnReconciled"
        ' 
        ' rptUnreconciled
        ' 
        rptUnreconciled.AllowColumnMove = False
        rptUnreconciled.AllowSort = True
        rptUnreconciled.AllowUpdate = False
        rptUnreconciled.AllowUpdateOnBlur = False
        rptUnreconciled.AlternatingRows = True
        rptUnreconciled.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        rptUnreconciled.Appearance.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        rptUnreconciled.Appearance.Options.UseFont = True
        rptUnreconciled.AutoFilter = True
        rptUnreconciled.CacheResults = False
        rptUnreconciled.CaptionHeight = 17
        rptUnreconciled.CollapseColor = Color.Black
        rptUnreconciled.ComboBoxSource = Nothing
        rptUnreconciled.Cursor = Cursors.Default
        rptUnreconciled.DataMember = ""
        rptUnreconciled.DataSource = Nothing
        rptUnreconciled.DataView = Nothing
        rptUnreconciled.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        rptUnreconciled.DmsDataControl = clsDmsData1
        rptUnreconciled.ExpandColor = Color.Black
        rptUnreconciled.ExportInProgress = False
        rptUnreconciled.FetchRowStyles = True
        rptUnreconciled.FilterBar = False
        rptUnreconciled.GroupBar = True
        rptUnreconciled.GroupByCaption = "Drag a column header here to group by that column"
        rptUnreconciled.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Footer
        rptUnreconciled.Heading = "Report"
        rptUnreconciled.Location = New Point(9, 9)
        rptUnreconciled.LookupDataSource = Nothing
        rptUnreconciled.MainViewStyle = DorleVo.DmsReport.ViewStyles.DropdownView
        rptUnreconciled.MarqueeStyle = Nothing
        rptUnreconciled.MultiSelect = False
        rptUnreconciled.Name = "rptUnreconciled"
        rptUnreconciled.ReportFont = New Font("Tahoma", 8.25F)
        rptUnreconciled.ScrollTrack = False
        rptUnreconciled.ShowSelectedCell = True
        rptUnreconciled.Size = New Size(948, 334)
        rptUnreconciled.SourceDataView = Nothing
        rptUnreconciled.TabIndex = 1
        rptUnreconciled.ToolTipController = Nothing
        rptUnreconciled.WrapCellPointer = True
        ' 
        ' tbReconciled
        ' 
        tbReconciled.Appearance.PageClient.BackColor = Color.FromArgb(CByte(245), CByte(250), CByte(255))
        tbReconciled.Appearance.PageClient.Options.UseBackColor = True
        tbReconciled.Controls.Add(rptReconciled)
        tbReconciled.Name = "tbReconciled"
        tbReconciled.Size = New Size(965, 353)
        tbReconciled.Text = "Reconciled"
        ' 
        ' rptReconciled
        ' 
        rptReconciled.AllowColumnMove = False
        rptReconciled.AllowSort = True
        rptReconciled.AllowUpdate = False
        rptReconciled.AllowUpdateOnBlur = False
        rptReconciled.AlternatingRows = True
        rptReconciled.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        rptReconciled.Appearance.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        rptReconciled.Appearance.Options.UseFont = True
        rptReconciled.AutoFilter = True
        rptReconciled.CacheResults = False
        rptReconciled.CaptionHeight = 17
        rptReconciled.CollapseColor = Color.Black
        rptReconciled.ComboBoxSource = Nothing
        rptReconciled.Cursor = Cursors.Default
        rptReconciled.DataMember = ""
        rptReconciled.DataSource = Nothing
        rptReconciled.DataView = Nothing
        rptReconciled.DisableDefaultRightClick = False
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        rptReconciled.DmsDataControl = clsDmsData2
        rptReconciled.ExpandColor = Color.Black
        rptReconciled.ExportInProgress = False
        rptReconciled.FetchRowStyles = True
        rptReconciled.FilterBar = False
        rptReconciled.GroupBar = True
        rptReconciled.GroupByCaption = "Drag a column header here to group by that column"
        rptReconciled.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Footer
        rptReconciled.Heading = "Report"
        rptReconciled.Location = New Point(9, 9)
        rptReconciled.LookupDataSource = Nothing
        rptReconciled.MainViewStyle = DorleVo.DmsReport.ViewStyles.DropdownView
        rptReconciled.MarqueeStyle = Nothing
        rptReconciled.MultiSelect = False
        rptReconciled.Name = "rptReconciled"
        rptReconciled.ReportFont = New Font("Tahoma", 8.25F)
        rptReconciled.ScrollTrack = False
        rptReconciled.ShowSelectedCell = True
        rptReconciled.Size = New Size(948, 334)
        rptReconciled.SourceDataView = Nothing
        rptReconciled.TabIndex = 2
        rptReconciled.ToolTipController = Nothing
        rptReconciled.WrapCellPointer = True
        ' 
        ' btnPrint
        ' 
        btnPrint.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        btnPrint.Appearance.BackColor = Color.Transparent
        btnPrint.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnPrint.Appearance.ForeColor = Color.Black
        btnPrint.Appearance.Options.UseBackColor = True
        btnPrint.Appearance.Options.UseFont = True
        btnPrint.Appearance.Options.UseForeColor = True
        btnPrint.DefaultButton = False
        btnPrint.DmsDataControl = Nothing
        btnPrint.FlatStyle = FlatStyle.Flat
        btnPrint.Location = New Point(794, 511)
        btnPrint.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnPrint.Name = "btnPrint"
        btnPrint.Size = New Size(75, 23)
        btnPrint.TabIndex = 10
        btnPrint.Text = "Print"
        btnPrint.UseVisualStyleBackColor = False
        ' 
        ' btnExportUnreconciled
        ' 
        btnExportUnreconciled.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        btnExportUnreconciled.Appearance.BackColor = Color.Transparent
        btnExportUnreconciled.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnExportUnreconciled.Appearance.ForeColor = Color.Black
        btnExportUnreconciled.Appearance.Options.UseBackColor = True
        btnExportUnreconciled.Appearance.Options.UseFont = True
        btnExportUnreconciled.Appearance.Options.UseForeColor = True
        btnExportUnreconciled.DefaultButton = False
        btnExportUnreconciled.DmsDataControl = Nothing
        btnExportUnreconciled.FlatStyle = FlatStyle.Flat
        btnExportUnreconciled.Location = New Point(698, 511)
        btnExportUnreconciled.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnExportUnreconciled.Name = "btnExportUnreconciled"
        btnExportUnreconciled.Size = New Size(72, 23)
        btnExportUnreconciled.TabIndex = 9
        btnExportUnreconciled.Text = "Export"
        btnExportUnreconciled.UseVisualStyleBackColor = False
        ' 
        ' frmCashBookReconciliation
        ' 
        Appearance.BackColor = Color.AliceBlue
        Appearance.Options.UseBackColor = True
        Appearance.Options.UseFont = True
        AutoScaleBaseSize = New Size(5, 13)
        ClientSize = New Size(983, 548)
        Controls.Add(btnExportUnreconciled)
        Controls.Add(btnPrint)
        Controls.Add(TabControl1)
        Controls.Add(btnRefresh)
        Controls.Add(GroupBox1)
        IconOptions.Icon = CType(resources.GetObject("frmCashBookReconciliation.IconOptions.Icon"), Icon)
        IconOptions.SvgImage = CType(resources.GetObject("frmCashBookReconciliation.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        LookAndFeel.SkinName = "Office 2010 Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Name = "frmCashBookReconciliation"
        Text = "Reconciliation [BR: 0 CO: ]"
        WindowState = FormWindowState.Maximized
        Controls.SetChildIndex(GroupBox1, 0)
        Controls.SetChildIndex(btnRefresh, 0)
        Controls.SetChildIndex(TabControl1, 0)
        Controls.SetChildIndex(btnPrint, 0)
        Controls.SetChildIndex(btnExportUnreconciled, 0)
        CType(GroupBox1, ComponentModel.ISupportInitialize).EndInit()
        GroupBox1.ResumeLayout(False)
        CType(TabControl1, ComponentModel.ISupportInitialize).EndInit()
        TabControl1.ResumeLayout(False)
        tbUnreconciled.ResumeLayout(False)
        tbReconciled.ResumeLayout(False)
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
