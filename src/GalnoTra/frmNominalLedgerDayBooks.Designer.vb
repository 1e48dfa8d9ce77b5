<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNominalLedgerDayBooks
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNominalLedgerDayBooks))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabSlDebtors = New DevExpress.XtraTab.XtraTabPage()
        Me.rptSlDebtors = New DorleVo.DmsReport()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.btnSlDebtorsReport = New DorleVo.DmsButton()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabPlCreditors = New DevExpress.XtraTab.XtraTabPage()
        Me.rptPlCreditors = New DorleVo.DmsReport()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.btnPlCreditorsRpt = New DorleVo.DmsButton()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mnuPrint = New System.Windows.Forms.MenuItem()
        Me.mnuExportCsv = New System.Windows.Forms.MenuItem()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabSlDebtors.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tabPlCreditors.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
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
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabSlDebtors
        Me.TabControl1.Size = New System.Drawing.Size(1332, 709)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabSlDebtors, Me.tabPlCreditors})
        '
        'tabSlDebtors
        '
        Me.tabSlDebtors.Controls.Add(Me.rptSlDebtors)
        Me.tabSlDebtors.Controls.Add(Me.GroupBox1)
        Me.tabSlDebtors.Name = "tabSlDebtors"
        Me.tabSlDebtors.Size = New System.Drawing.Size(1326, 681)
        Me.tabSlDebtors.Text = "SL Debtors"
        '
        'rptSlDebtors
        '
        Me.rptSlDebtors.AllowColumnMove = False
        Me.rptSlDebtors.AllowSort = True
        Me.rptSlDebtors.AllowUpdate = False
        Me.rptSlDebtors.AllowUpdateOnBlur = False
        Me.rptSlDebtors.AlternatingRows = False
        Me.rptSlDebtors.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptSlDebtors.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSlDebtors.Appearance.Options.UseFont = True
        Me.rptSlDebtors.AutoFilter = True
        Me.rptSlDebtors.CaptionHeight = 17
        Me.rptSlDebtors.CollapseColor = System.Drawing.Color.Black
        Me.rptSlDebtors.ComboBoxSource = Nothing
        Me.rptSlDebtors.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSlDebtors.DataMember = ""
        Me.rptSlDebtors.DataSource = Nothing
        Me.rptSlDebtors.DataView = Nothing
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = Nothing
        Me.rptSlDebtors.DmsDataControl = ClsDmsData1
        Me.rptSlDebtors.ExpandColor = System.Drawing.Color.Black
        Me.rptSlDebtors.ExportInProgress = False
        Me.rptSlDebtors.FetchRowStyles = True
        Me.rptSlDebtors.FilterBar = False
        Me.rptSlDebtors.GroupBar = False
        Me.rptSlDebtors.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptSlDebtors.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptSlDebtors.Heading = "Report"
        Me.rptSlDebtors.Location = New System.Drawing.Point(8, 111)
        Me.rptSlDebtors.LookupDataSource = Nothing
        Me.rptSlDebtors.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptSlDebtors.MarqueeStyle = Nothing
        Me.rptSlDebtors.MultiSelect = False
        Me.rptSlDebtors.Name = "rptSlDebtors"
        Me.rptSlDebtors.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSlDebtors.ScrollTrack = False
        Me.rptSlDebtors.ShowSelectedCell = True
        Me.rptSlDebtors.Size = New System.Drawing.Size(1310, 553)
        Me.rptSlDebtors.SourceDataView = Nothing
        Me.rptSlDebtors.TabIndex = 1
        Me.rptSlDebtors.ToolTipController = Nothing
        Me.rptSlDebtors.WrapCellPointer = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.btnSlDebtorsReport)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(1310, 92)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.Text = "Selection"
        '
        'btnSlDebtorsReport
        '
        Me.btnSlDebtorsReport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSlDebtorsReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSlDebtorsReport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSlDebtorsReport.Appearance.Options.UseBackColor = True
        Me.btnSlDebtorsReport.Appearance.Options.UseFont = True
        Me.btnSlDebtorsReport.Appearance.Options.UseForeColor = True
        Me.btnSlDebtorsReport.DefaultButton = False
        Me.btnSlDebtorsReport.DmsDataControl = Nothing
        Me.btnSlDebtorsReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSlDebtorsReport.Location = New System.Drawing.Point(597, 50)
        Me.btnSlDebtorsReport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSlDebtorsReport.Name = "btnSlDebtorsReport"
        Me.btnSlDebtorsReport.Size = New System.Drawing.Size(75, 23)
        Me.btnSlDebtorsReport.TabIndex = 5
        Me.btnSlDebtorsReport.Text = "Report"
        Me.btnSlDebtorsReport.UseVisualStyleBackColor = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 1
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(453, 52)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Data"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 4
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox4.Vmc = 4
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 1
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(453, 28)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Data"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox3.Vmc = 3
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(149, 53)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Data"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox2.Vmc = 2
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(149, 28)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Data"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox1.Vmc = 1
        Me.DmsTextBox1.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(317, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Nominal Date To"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(317, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Nominal Date From"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(13, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Transaction Date To"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(13, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Transaction Date From"
        Me.Label1.TextAlign = Nothing
        '
        'tabPlCreditors
        '
        Me.tabPlCreditors.Controls.Add(Me.rptPlCreditors)
        Me.tabPlCreditors.Controls.Add(Me.GroupBox2)
        Me.tabPlCreditors.Name = "tabPlCreditors"
        Me.tabPlCreditors.Size = New System.Drawing.Size(1326, 639)
        Me.tabPlCreditors.Text = "PL Creditors"
        '
        'rptPlCreditors
        '
        Me.rptPlCreditors.AllowColumnMove = False
        Me.rptPlCreditors.AllowSort = True
        Me.rptPlCreditors.AllowUpdate = False
        Me.rptPlCreditors.AllowUpdateOnBlur = False
        Me.rptPlCreditors.AlternatingRows = False
        Me.rptPlCreditors.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptPlCreditors.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptPlCreditors.Appearance.Options.UseFont = True
        Me.rptPlCreditors.AutoFilter = True
        Me.rptPlCreditors.CaptionHeight = 17
        Me.rptPlCreditors.CollapseColor = System.Drawing.Color.Black
        Me.rptPlCreditors.ComboBoxSource = Nothing
        Me.rptPlCreditors.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptPlCreditors.DataMember = ""
        Me.rptPlCreditors.DataSource = Nothing
        Me.rptPlCreditors.DataView = Nothing
        ClsDmsData2.NoEvents = False
        ClsDmsData2.OperatingSilent = False
        ClsDmsData2.SessionId = Nothing
        Me.rptPlCreditors.DmsDataControl = ClsDmsData2
        Me.rptPlCreditors.ExpandColor = System.Drawing.Color.Black
        Me.rptPlCreditors.ExportInProgress = False
        Me.rptPlCreditors.FetchRowStyles = True
        Me.rptPlCreditors.FilterBar = False
        Me.rptPlCreditors.GroupBar = False
        Me.rptPlCreditors.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptPlCreditors.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptPlCreditors.Heading = "Report"
        Me.rptPlCreditors.Location = New System.Drawing.Point(8, 113)
        Me.rptPlCreditors.LookupDataSource = Nothing
        Me.rptPlCreditors.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptPlCreditors.MarqueeStyle = Nothing
        Me.rptPlCreditors.MultiSelect = False
        Me.rptPlCreditors.Name = "rptPlCreditors"
        Me.rptPlCreditors.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptPlCreditors.ScrollTrack = False
        Me.rptPlCreditors.ShowSelectedCell = True
        Me.rptPlCreditors.Size = New System.Drawing.Size(1310, 503)
        Me.rptPlCreditors.SourceDataView = Nothing
        Me.rptPlCreditors.TabIndex = 2
        Me.rptPlCreditors.ToolTipController = Nothing
        Me.rptPlCreditors.WrapCellPointer = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.btnPlCreditorsRpt)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(1310, 92)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.Text = "Selection"
        '
        'btnPlCreditorsRpt
        '
        Me.btnPlCreditorsRpt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPlCreditorsRpt.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlCreditorsRpt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPlCreditorsRpt.Appearance.Options.UseBackColor = True
        Me.btnPlCreditorsRpt.Appearance.Options.UseFont = True
        Me.btnPlCreditorsRpt.Appearance.Options.UseForeColor = True
        Me.btnPlCreditorsRpt.DefaultButton = False
        Me.btnPlCreditorsRpt.DmsDataControl = Nothing
        Me.btnPlCreditorsRpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlCreditorsRpt.Location = New System.Drawing.Point(599, 52)
        Me.btnPlCreditorsRpt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPlCreditorsRpt.Name = "btnPlCreditorsRpt"
        Me.btnPlCreditorsRpt.Size = New System.Drawing.Size(75, 23)
        Me.btnPlCreditorsRpt.TabIndex = 10
        Me.btnPlCreditorsRpt.Text = "Report"
        Me.btnPlCreditorsRpt.UseVisualStyleBackColor = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 1
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(455, 52)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "PlData"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 9
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox5.Vmc = 4
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 1
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(455, 28)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "PlData"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 8
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox6.Vmc = 3
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 1
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(151, 52)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "PlData"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 7
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox7.Vmc = 2
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 1
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(151, 28)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "PlData"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 6
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox8.Vmc = 1
        Me.DmsTextBox8.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(323, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Nominal Date To"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(322, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Nominal Date From"
        Me.Label6.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(18, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Transaction Date To"
        Me.Label7.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(18, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Transaction Date From"
        Me.Label8.TextAlign = Nothing
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.MenuItem1.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "Exit"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPrint, Me.mnuExportCsv})
        Me.MenuItem2.Text = "Export"
        '
        'mnuPrint
        '
        Me.mnuPrint.Index = 0
        Me.mnuPrint.Text = "Print"
        '
        'mnuExportCsv
        '
        Me.mnuExportCsv.Index = 1
        Me.mnuExportCsv.Text = "Export to Spreadsheet"
        '
        'frmNominalLedgerDayBooks
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 730)
        Me.Controls.Add(Me.TabControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmNominalLedgerDayBooks.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmNominalLedgerDayBooks.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmNominalLedgerDayBooks"
        Me.Text = "Day Books [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabSlDebtors.ResumeLayout(False)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabPlCreditors.ResumeLayout(False)
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabSlDebtors As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents btnSlDebtorsReport As DorleVo.DmsButton
    Friend WithEvents rptSlDebtors As DorleVo.DmsReport
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExportCsv As System.Windows.Forms.MenuItem
    Friend WithEvents tabPlCreditors As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents btnPlCreditorsRpt As DorleVo.DmsButton
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents rptPlCreditors As DorleVo.DmsReport
End Class
