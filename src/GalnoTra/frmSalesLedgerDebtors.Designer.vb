<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSalesLedgerDebtors
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Panel2 As Panel
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsReport As DorleVo.DmsReport
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents txtBasedOn As DorleVo.DmsLookup
    Friend WithEvents lblTranType As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox6 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents dmsBtnExport As DorleVo.DmsButton
    Friend WithEvents lblBasedOn As DorleVo.DmsLabel


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesLedgerDebtors))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.dmsBtnExport = New DorleVo.DmsButton()
        Me.DmsReport = New DorleVo.DmsReport()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.lblTranType = New DorleVo.DmsLabel()
        Me.txtBasedOn = New DorleVo.DmsLookup()
        Me.lblBasedOn = New DorleVo.DmsLabel()
        Me.btnReport = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(1180, 947)
        Me.TabControl1.TabIndex = 4
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1})
        '
        'TabPage1
        '
        Me.TabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.TabPage1.Controls.Add(Me.dmsBtnExport)
        Me.TabPage1.Controls.Add(Me.DmsReport)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1176, 906)
        Me.TabPage1.Text = "Debtors List"
        '
        'dmsBtnExport
        '
        Me.dmsBtnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnExport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnExport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnExport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnExport.Appearance.Options.UseBackColor = True
        Me.dmsBtnExport.Appearance.Options.UseFont = True
        Me.dmsBtnExport.Appearance.Options.UseForeColor = True
        Me.dmsBtnExport.DefaultButton = False
        Me.dmsBtnExport.DmsDataControl = Nothing
        Me.dmsBtnExport.Enabled = False
        Me.dmsBtnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnExport.Location = New System.Drawing.Point(1078, 869)
        Me.dmsBtnExport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnExport.Name = "dmsBtnExport"
        Me.dmsBtnExport.Size = New System.Drawing.Size(86, 24)
        Me.dmsBtnExport.TabIndex = 2
        Me.dmsBtnExport.Text = "Export"
        Me.dmsBtnExport.UseVisualStyleBackColor = False
        '
        'DmsReport
        '
        Me.DmsReport.AllowColumnMove = False
        Me.DmsReport.AllowSort = True
        Me.DmsReport.AllowUpdate = False
        Me.DmsReport.AllowUpdateOnBlur = False
        Me.DmsReport.AlternatingRows = True
        Me.DmsReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport.Appearance.Options.UseFont = True
        Me.DmsReport.AutoFilter = True
        Me.DmsReport.CacheResults = False
        Me.DmsReport.CaptionHeight = 17
        Me.DmsReport.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport.ComboBoxSource = Nothing
        Me.DmsReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport.DataMember = ""
        Me.DmsReport.DataSource = Nothing
        Me.DmsReport.DataView = Nothing
        Me.DmsReport.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.DmsReport.DmsDataControl = clsDmsData1
        Me.DmsReport.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport.ExportInProgress = False
        Me.DmsReport.FetchRowStyles = True
        Me.DmsReport.FilterBar = False
        Me.DmsReport.GroupBar = False
        Me.DmsReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.UnderGroup
        Me.DmsReport.Heading = "Report"
        Me.DmsReport.Location = New System.Drawing.Point(9, 84)
        Me.DmsReport.LookupDataSource = Nothing
        Me.DmsReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Normal
        Me.DmsReport.MarqueeStyle = Nothing
        Me.DmsReport.MultiSelect = False
        Me.DmsReport.Name = "DmsReport"
        Me.DmsReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport.ScrollTrack = False
        Me.DmsReport.ShowSelectedCell = True
        Me.DmsReport.Size = New System.Drawing.Size(1158, 776)
        Me.DmsReport.SourceDataView = Nothing
        Me.DmsReport.TabIndex = 1
        Me.DmsReport.TimeAwareColouring = False
        Me.DmsReport.ToolTipController = Nothing
        Me.DmsReport.WrapCellPointer = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.DmsCheckBox6)
        Me.Panel2.Controls.Add(Me.DmsCheckBox5)
        Me.Panel2.Controls.Add(Me.DmsCheckBox4)
        Me.Panel2.Controls.Add(Me.DmsCheckBox3)
        Me.Panel2.Controls.Add(Me.DmsCheckBox2)
        Me.Panel2.Controls.Add(Me.DmsCheckBox1)
        Me.Panel2.Controls.Add(Me.lblTranType)
        Me.Panel2.Controls.Add(Me.txtBasedOn)
        Me.Panel2.Controls.Add(Me.lblBasedOn)
        Me.Panel2.Controls.Add(Me.btnReport)
        Me.Panel2.Controls.Add(Me.DmsTextBox1)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(6, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1164, 79)
        Me.Panel2.TabIndex = 0
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 5
        Me.DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.DmsCheckBox6.DmsDataControl = Nothing
        Me.DmsCheckBox6.enabled = True
        Me.DmsCheckBox6.FlatStyle = "Flat"
        Me.DmsCheckBox6.Location = New System.Drawing.Point(167, 51)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox6.Properties.Caption = "Workshop"
        Me.DmsCheckBox6.RecordName = "tmp"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(72, 19)
        Me.DmsCheckBox6.Svmc = 0
        Me.DmsCheckBox6.TabIndex = 37
        Me.DmsCheckBox6.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox6.TextImageRelation = Nothing
        Me.DmsCheckBox6.UseVisualStyleBackColor = True
        Me.DmsCheckBox6.Vmc = 2
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 5
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = "Flat"
        Me.DmsCheckBox5.Location = New System.Drawing.Point(245, 51)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Vehicles"
        Me.DmsCheckBox5.RecordName = "tmp"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(63, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 36
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = True
        Me.DmsCheckBox5.Vmc = 3
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 5
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(314, 51)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Hire"
        Me.DmsCheckBox4.RecordName = "tmp"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(42, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 35
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = True
        Me.DmsCheckBox4.Vmc = 4
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 5
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(369, 51)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Contracts"
        Me.DmsCheckBox3.RecordName = "tmp"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(68, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 34
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = True
        Me.DmsCheckBox3.Vmc = 5
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 5
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(443, 51)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Sundry"
        Me.DmsCheckBox2.RecordName = "tmp"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(56, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 33
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = True
        Me.DmsCheckBox2.Vmc = 6
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 5
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(114, 51)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Parts"
        Me.DmsCheckBox1.RecordName = "tmp"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(47, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 32
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = True
        Me.DmsCheckBox1.Vmc = 1
        '
        'lblTranType
        '
        Me.lblTranType.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTranType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTranType.ImageAlign = Nothing
        Me.lblTranType.Location = New System.Drawing.Point(8, 45)
        Me.lblTranType.Name = "lblTranType"
        Me.lblTranType.Size = New System.Drawing.Size(80, 26)
        Me.lblTranType.TabIndex = 8
        Me.lblTranType.Text = "Transaction Types to include"
        Me.lblTranType.TextAlign = Nothing
        '
        'txtBasedOn
        '
        Me.txtBasedOn.AllowCreate = False
        Me.txtBasedOn.Amc = 3
        Me.txtBasedOn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBasedOn.Appearance.Options.UseFont = True
        Me.txtBasedOn.CacheResults = False
        Me.txtBasedOn.DefaultValue = "0"
        Me.txtBasedOn.Description = New String() {"Transaction Date", "Nominal Date"}
        Me.txtBasedOn.DmsDataControl = Nothing
        Me.txtBasedOn.DmsRecordName = "tmp"
        Me.txtBasedOn.IsCompany = False
        Me.txtBasedOn.Location = New System.Drawing.Point(312, 13)
        Me.txtBasedOn.LookupAmc = "0"
        Me.txtBasedOn.LookupData = ""
        Me.txtBasedOn.LookupFileName = "PROFILE.TABLES"
        Me.txtBasedOn.LookupItemName = Nothing
        Me.txtBasedOn.Name = "txtBasedOn"
        Me.txtBasedOn.Size = New System.Drawing.Size(240, 24)
        Me.txtBasedOn.Svmc = 0
        Me.txtBasedOn.TabIndex = 7
        Me.txtBasedOn.Value = New String() {"0", "1"}
        Me.txtBasedOn.Vmc = 0
        '
        'lblBasedOn
        '
        Me.lblBasedOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBasedOn.ImageAlign = Nothing
        Me.lblBasedOn.Location = New System.Drawing.Point(216, 13)
        Me.lblBasedOn.Name = "lblBasedOn"
        Me.lblBasedOn.Size = New System.Drawing.Size(44, 13)
        Me.lblBasedOn.TabIndex = 6
        Me.lblBasedOn.Text = "Based on"
        Me.lblBasedOn.TextAlign = Nothing
        Me.lblBasedOn.Visible = False
        '
        'btnReport
        '
        Me.btnReport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnReport.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnReport.Appearance.Options.UseBackColor = True
        Me.btnReport.Appearance.Options.UseBorderColor = True
        Me.btnReport.Appearance.Options.UseFont = True
        Me.btnReport.Appearance.Options.UseForeColor = True
        Me.btnReport.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnReport.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnReport.AppearanceHovered.Options.UseBackColor = True
        Me.btnReport.AppearanceHovered.Options.UseForeColor = True
        Me.btnReport.DefaultButton = True
        Me.btnReport.DmsDataControl = Nothing
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Location = New System.Drawing.Point(576, 13)
        Me.btnReport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnReport.TabIndex = 5
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(80, 13)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "tmp"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType._Date
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Date"
        Me.Label1.TextAlign = Nothing
        '
        'frmSalesLedgerDebtors
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1198, 968)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmSalesLedgerDebtors.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSalesLedgerDebtors.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmSalesLedgerDebtors"
        Me.Text = "Debtors List [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
