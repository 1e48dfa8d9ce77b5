<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNominalLedgerTrialBalanceDetail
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

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabComposite As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents SolrifenTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents tabMonthsTransactions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents SolrifenLookup1 As DorleVo.DmsLookup
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents rptTransRpt As DorleVo.DmsReport
    Friend WithEvents btnExportTransactions As DorleVo.DmsButton
    Friend WithEvents btnPrint As DorleVo.DmsButton
    Friend WithEvents tabSchedule As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptSchedule As DorleVo.DmsReport
    Friend WithEvents btnExportSchedule As DorleVo.DmsButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNominalLedgerTrialBalanceDetail))
        Me.TabControl1 = New DorleVo.NavTabControl
        Me.tabComposite = New DevExpress.XtraTab.XtraTabPage
        Me.SolrifenTextBox1 = New DorleVo.DmsTextBox
        Me.Label1 = New DorleVo.DmsLabel
        Me.tabMonthsTransactions = New DevExpress.XtraTab.XtraTabPage
        Me.btnPrint = New DorleVo.DmsButton
        Me.btnExportTransactions = New DorleVo.DmsButton
        Me.rptTransRpt = New DorleVo.DmsReport
        Me.btnReport = New DorleVo.DmsButton
        Me.SolrifenLookup1 = New DorleVo.DmsLookup
        Me.Label2 = New DorleVo.DmsLabel
        Me.tabSchedule = New DevExpress.XtraTab.XtraTabPage
        Me.btnExportSchedule = New DorleVo.DmsButton
        Me.rptSchedule = New DorleVo.DmsReport
        Me.btnClose = New DorleVo.DmsButton
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabComposite.SuspendLayout()
        Me.tabMonthsTransactions.SuspendLayout()
        Me.tabSchedule.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 437)
        Me.StatusBar1.Size = New System.Drawing.Size(0, 0)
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
        Me.TabControl1.SelectedTabPage = Me.tabComposite
        Me.TabControl1.Size = New System.Drawing.Size(866, 391)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabComposite, Me.tabMonthsTransactions, Me.tabSchedule})
        '
        'tabComposite
        '
        Me.tabComposite.Controls.Add(Me.SolrifenTextBox1)
        Me.tabComposite.Controls.Add(Me.Label1)
        Me.tabComposite.Name = "tabComposite"
        Me.tabComposite.Size = New System.Drawing.Size(860, 363)
        Me.tabComposite.Text = "Composite Code"
        '
        'SolrifenTextBox1
        '
        Me.SolrifenTextBox1.Amc = 2
        Me.SolrifenTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.SolrifenTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox1.IsSage = False
        Me.SolrifenTextBox1.Location = New System.Drawing.Point(120, 24)
        Me.SolrifenTextBox1.MultiLine = False
        Me.SolrifenTextBox1.MultiLineSeperator = "ü"
        Me.SolrifenTextBox1.Name = "SolrifenTextBox1"
        Me.SolrifenTextBox1.Password = False
        Me.SolrifenTextBox1.RecordName = "CompositeCode"
        Me.SolrifenTextBox1.SelectionStart = 0
        Me.SolrifenTextBox1.Size = New System.Drawing.Size(152, 24)
        Me.SolrifenTextBox1.Svmc = 0
        Me.SolrifenTextBox1.TabIndex = 1
        Me.SolrifenTextBox1.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.SolrifenTextBox1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Composite Code"
        Me.Label1.TextAlign = Nothing
        '
        'tabMonthsTransactions
        '
        Me.tabMonthsTransactions.Controls.Add(Me.btnPrint)
        Me.tabMonthsTransactions.Controls.Add(Me.btnExportTransactions)
        Me.tabMonthsTransactions.Controls.Add(Me.rptTransRpt)
        Me.tabMonthsTransactions.Controls.Add(Me.btnReport)
        Me.tabMonthsTransactions.Controls.Add(Me.SolrifenLookup1)
        Me.tabMonthsTransactions.Controls.Add(Me.Label2)
        Me.tabMonthsTransactions.Name = "tabMonthsTransactions"
        Me.tabMonthsTransactions.Size = New System.Drawing.Size(860, 363)
        Me.tabMonthsTransactions.Text = "Months Transactions"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.DefaultButton = False
        Me.btnPrint.Enabled = False
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Location = New System.Drawing.Point(684, 333)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnExportTransactions
        '
        Me.btnExportTransactions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportTransactions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportTransactions.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnExportTransactions.Appearance.Options.UseFont = True
        Me.btnExportTransactions.DefaultButton = False
        Me.btnExportTransactions.Enabled = False
        Me.btnExportTransactions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportTransactions.Location = New System.Drawing.Point(772, 333)
        Me.btnExportTransactions.Name = "btnExportTransactions"
        Me.btnExportTransactions.Size = New System.Drawing.Size(75, 23)
        Me.btnExportTransactions.TabIndex = 6
        Me.btnExportTransactions.Text = "Export"
        Me.btnExportTransactions.UseVisualStyleBackColor = False
        '
        'rptTransRpt
        '
        Me.rptTransRpt.AllowColumnMove = True
        Me.rptTransRpt.AllowSort = True
        Me.rptTransRpt.AllowUpdate = False
        Me.rptTransRpt.AllowUpdateOnBlur = False
        Me.rptTransRpt.AlternatingRows = False
        Me.rptTransRpt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptTransRpt.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptTransRpt.Appearance.Options.UseFont = True
        Me.rptTransRpt.AutoFilter = True
        Me.rptTransRpt.CaptionHeight = 17
        Me.rptTransRpt.CollapseColor = System.Drawing.Color.Black
        Me.rptTransRpt.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptTransRpt.DataMember = ""
        Me.rptTransRpt.DataSource = Nothing
        Me.rptTransRpt.DataView = Nothing
        Me.rptTransRpt.DmsDataControl = Nothing
        Me.rptTransRpt.ExpandColor = System.Drawing.Color.Black
        Me.rptTransRpt.FetchRowStyles = True
        Me.rptTransRpt.FilterBar = False
        Me.rptTransRpt.GroupBar = False
        Me.rptTransRpt.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptTransRpt.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupSummaryWithData
        Me.rptTransRpt.Heading = "Report"
        Me.rptTransRpt.Location = New System.Drawing.Point(8, 48)
        Me.rptTransRpt.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptTransRpt.MarqueeStyle = Nothing
        Me.rptTransRpt.MultiSelect = False
        Me.rptTransRpt.Name = "rptTransRpt"
        Me.rptTransRpt.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptTransRpt.ScrollTrack = False
        Me.rptTransRpt.ShowSelectedCell = True
        Me.rptTransRpt.Size = New System.Drawing.Size(844, 269)
        Me.rptTransRpt.SourceDataView = Nothing
        Me.rptTransRpt.TabIndex = 4
        Me.rptTransRpt.ToolTipController = Nothing
        Me.rptTransRpt.WrapCellPointer = True
        '
        'btnReport
        '
        Me.btnReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnReport.Appearance.Options.UseFont = True
        Me.btnReport.DefaultButton = False
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Location = New System.Drawing.Point(464, 15)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnReport.TabIndex = 3
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'SolrifenLookup1
        '
        Me.SolrifenLookup1.AllowCreate = False
        Me.SolrifenLookup1.Amc = 4
        Me.SolrifenLookup1.DefaultValue = "1"
        Me.SolrifenLookup1.Description = Nothing
        Me.SolrifenLookup1.DmsRecordName = "Report"
        Me.SolrifenLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenLookup1.IsCompany = False
        Me.SolrifenLookup1.Location = New System.Drawing.Point(112, 13)
        Me.SolrifenLookup1.LookupAmc = "1"
        Me.SolrifenLookup1.LookupFileName = "PROFILE.TABLES"
        Me.SolrifenLookup1.LookupItemName = "NOMINAL.TRANSACTION.REPORT.STYLE"
        Me.SolrifenLookup1.Name = "SolrifenLookup1"
        Me.SolrifenLookup1.Size = New System.Drawing.Size(296, 24)
        Me.SolrifenLookup1.Svmc = 0
        Me.SolrifenLookup1.TabIndex = 2
        Me.SolrifenLookup1.Value = Nothing
        Me.SolrifenLookup1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Report Style"
        Me.Label2.TextAlign = Nothing
        '
        'tabSchedule
        '
        Me.tabSchedule.Controls.Add(Me.btnExportSchedule)
        Me.tabSchedule.Controls.Add(Me.rptSchedule)
        Me.tabSchedule.Name = "tabSchedule"
        Me.tabSchedule.Size = New System.Drawing.Size(860, 363)
        Me.tabSchedule.Text = "Schedule"
        '
        'btnExportSchedule
        '
        Me.btnExportSchedule.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportSchedule.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportSchedule.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnExportSchedule.Appearance.Options.UseFont = True
        Me.btnExportSchedule.DefaultButton = False
        Me.btnExportSchedule.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportSchedule.Location = New System.Drawing.Point(772, 335)
        Me.btnExportSchedule.Name = "btnExportSchedule"
        Me.btnExportSchedule.Size = New System.Drawing.Size(75, 23)
        Me.btnExportSchedule.TabIndex = 8
        Me.btnExportSchedule.Text = "Export"
        Me.btnExportSchedule.UseVisualStyleBackColor = False
        '
        'rptSchedule
        '
        Me.rptSchedule.AllowColumnMove = True
        Me.rptSchedule.AllowSort = True
        Me.rptSchedule.AllowUpdate = False
        Me.rptSchedule.AllowUpdateOnBlur = False
        Me.rptSchedule.AlternatingRows = False
        Me.rptSchedule.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptSchedule.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSchedule.Appearance.Options.UseFont = True
        Me.rptSchedule.AutoFilter = True
        Me.rptSchedule.CaptionHeight = 17
        Me.rptSchedule.CollapseColor = System.Drawing.Color.Black
        Me.rptSchedule.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSchedule.DataMember = ""
        Me.rptSchedule.DataSource = Nothing
        Me.rptSchedule.DataView = Nothing
        Me.rptSchedule.DmsDataControl = Nothing
        Me.rptSchedule.ExpandColor = System.Drawing.Color.Black
        Me.rptSchedule.FetchRowStyles = True
        Me.rptSchedule.FilterBar = False
        Me.rptSchedule.GroupBar = False
        Me.rptSchedule.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptSchedule.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupSummaryWithData
        Me.rptSchedule.Heading = "Report"
        Me.rptSchedule.Location = New System.Drawing.Point(8, 8)
        Me.rptSchedule.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptSchedule.MarqueeStyle = Nothing
        Me.rptSchedule.MultiSelect = False
        Me.rptSchedule.Name = "rptSchedule"
        Me.rptSchedule.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSchedule.ScrollTrack = False
        Me.rptSchedule.ShowSelectedCell = True
        Me.rptSchedule.Size = New System.Drawing.Size(844, 317)
        Me.rptSchedule.SourceDataView = Nothing
        Me.rptSchedule.TabIndex = 7
        Me.rptSchedule.ToolTipController = Nothing
        Me.rptSchedule.WrapCellPointer = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(791, 423)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 9
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmNominalLedgerTrialBalanceDetail
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(884, 461)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNominalLedgerTrialBalanceDetail"
        Me.Text = "Trial Balance Detail"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabComposite.ResumeLayout(False)
        Me.tabComposite.PerformLayout()
        Me.tabMonthsTransactions.ResumeLayout(False)
        Me.tabMonthsTransactions.PerformLayout()
        Me.tabSchedule.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
