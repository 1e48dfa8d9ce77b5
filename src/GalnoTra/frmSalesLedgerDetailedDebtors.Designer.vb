<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesLedgerDetailedDebtors
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents txtBasedOn As DorleVo.DmsLookup
    Friend WithEvents lblBasedOn As DorleVo.DmsLabel
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents rptDetailedDebtorListReport As DorleVo.DmsReport
    Friend WithEvents btnExport As DorleVo.DmsButton
    Friend WithEvents btnPrint As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesLedgerDetailedDebtors))
        Dim DmsLineitem2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnPrint = New DorleVo.DmsButton()
        Me.btnExport = New DorleVo.DmsButton()
        Me.rptDetailedDebtorListReport = New DorleVo.DmsReport()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.txtBasedOn = New DorleVo.DmsLookup()
        Me.lblBasedOn = New DorleVo.DmsLabel()
        Me.btnReport = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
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
        'TabPage1
        '
        Me.TabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.TabPage1.Controls.Add(Me.btnPrint)
        Me.TabPage1.Controls.Add(Me.btnExport)
        Me.TabPage1.Controls.Add(Me.rptDetailedDebtorListReport)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1176, 906)
        Me.TabPage1.Text = "Debtors List"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrint.Appearance.Options.UseBackColor = True
        Me.btnPrint.Appearance.Options.UseBorderColor = True
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Appearance.Options.UseForeColor = True
        Me.btnPrint.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnPrint.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnPrint.AppearanceHovered.Options.UseBackColor = True
        Me.btnPrint.AppearanceHovered.Options.UseForeColor = True
        Me.btnPrint.DefaultButton = True
        Me.btnPrint.DmsDataControl = Nothing
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Location = New System.Drawing.Point(997, 831)
        Me.btnPrint.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnExport.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnExport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnExport.Appearance.Options.UseBackColor = True
        Me.btnExport.Appearance.Options.UseBorderColor = True
        Me.btnExport.Appearance.Options.UseFont = True
        Me.btnExport.Appearance.Options.UseForeColor = True
        Me.btnExport.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnExport.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnExport.AppearanceHovered.Options.UseBackColor = True
        Me.btnExport.AppearanceHovered.Options.UseForeColor = True
        Me.btnExport.DefaultButton = True
        Me.btnExport.DmsDataControl = Nothing
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(1092, 831)
        Me.btnExport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.TabIndex = 6
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'rptDetailedDebtorListReport
        '
        Me.rptDetailedDebtorListReport.AllowColumnMove = True
        Me.rptDetailedDebtorListReport.AllowSort = True
        Me.rptDetailedDebtorListReport.AllowUpdate = False
        Me.rptDetailedDebtorListReport.AllowUpdateOnBlur = False
        Me.rptDetailedDebtorListReport.AlternatingRows = False
        Me.rptDetailedDebtorListReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptDetailedDebtorListReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptDetailedDebtorListReport.Appearance.Options.UseFont = True
        Me.rptDetailedDebtorListReport.AutoFilter = True
        Me.rptDetailedDebtorListReport.CacheResults = False
        Me.rptDetailedDebtorListReport.CaptionHeight = 0
        Me.rptDetailedDebtorListReport.CollapseColor = System.Drawing.Color.Empty
        Me.rptDetailedDebtorListReport.ComboBoxSource = Nothing
        Me.rptDetailedDebtorListReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptDetailedDebtorListReport.DataMember = ""
        Me.rptDetailedDebtorListReport.DataSource = Nothing
        Me.rptDetailedDebtorListReport.DataView = Nothing
        Me.rptDetailedDebtorListReport.DisableDefaultRightClick = False
        DmsLineitem2.NoEvents = False
        DmsLineitem2.OperatingSilent = False
        DmsLineitem2.SessionId = Nothing
        Me.rptDetailedDebtorListReport.DmsDataControl = DmsLineitem2
        Me.rptDetailedDebtorListReport.ExpandColor = System.Drawing.Color.Empty
        Me.rptDetailedDebtorListReport.ExportInProgress = False
        Me.rptDetailedDebtorListReport.FetchRowStyles = False
        Me.rptDetailedDebtorListReport.FilterBar = False
        Me.rptDetailedDebtorListReport.GroupBar = True
        Me.rptDetailedDebtorListReport.GroupByCaption = Nothing
        Me.rptDetailedDebtorListReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Detail
        Me.rptDetailedDebtorListReport.Heading = Nothing
        Me.rptDetailedDebtorListReport.Location = New System.Drawing.Point(9, 51)
        Me.rptDetailedDebtorListReport.LookupDataSource = Nothing
        Me.rptDetailedDebtorListReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.defaultview
        Me.rptDetailedDebtorListReport.MarqueeStyle = Nothing
        Me.rptDetailedDebtorListReport.MultiSelect = False
        Me.rptDetailedDebtorListReport.Name = "rptDetailedDebtorListReport"
        Me.rptDetailedDebtorListReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptDetailedDebtorListReport.ScrollTrack = False
        Me.rptDetailedDebtorListReport.ShowSelectedCell = True
        Me.rptDetailedDebtorListReport.Size = New System.Drawing.Size(1158, 774)
        Me.rptDetailedDebtorListReport.SourceDataView = Nothing
        Me.rptDetailedDebtorListReport.TabIndex = 1
        Me.rptDetailedDebtorListReport.TimeAwareColouring = False
        Me.rptDetailedDebtorListReport.ToolTipController = Nothing
        Me.rptDetailedDebtorListReport.WrapCellPointer = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.DmsCheckBox1)
        Me.Panel2.Controls.Add(Me.txtBasedOn)
        Me.Panel2.Controls.Add(Me.lblBasedOn)
        Me.Panel2.Controls.Add(Me.btnReport)
        Me.Panel2.Controls.Add(Me.DmsTextBox1)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(5, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1166, 40)
        Me.Panel2.TabIndex = 0
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 4
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(392, 8)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "This branch only ?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "tmp"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(184, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 8
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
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
        Me.txtBasedOn.Location = New System.Drawing.Point(216, 8)
        Me.txtBasedOn.LookupAmc = "0"
        Me.txtBasedOn.LookupData = ""
        Me.txtBasedOn.LookupFileName = "PROFILE.TABLES"
        Me.txtBasedOn.LookupItemName = Nothing
        Me.txtBasedOn.Name = "txtBasedOn"
        Me.txtBasedOn.Size = New System.Drawing.Size(144, 24)
        Me.txtBasedOn.Svmc = 0
        Me.txtBasedOn.TabIndex = 7
        Me.txtBasedOn.Value = New String() {"0", "1"}
        Me.txtBasedOn.Vmc = 0
        '
        'lblBasedOn
        '
        Me.lblBasedOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBasedOn.ImageAlign = Nothing
        Me.lblBasedOn.Location = New System.Drawing.Point(152, 12)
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
        Me.btnReport.Location = New System.Drawing.Point(685, 8)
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(56, 10)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "tmp"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Values
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Date"
        Me.Label1.TextAlign = Nothing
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
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(1180, 947)
        Me.TabControl1.TabIndex = 4
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1})
        '
        'frmSalesLedgerDetailedDebtors
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1198, 968)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmSalesLedgerDetailedDebtors.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSalesLedgerDetailedDebtors.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmSalesLedgerDetailedDebtors"
        Me.Text = "Debtors List [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
