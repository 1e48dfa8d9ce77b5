<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesLedgerAuthoriseInternal
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents btnAuthorise As DorleVo.DmsButton
    Friend WithEvents TabMain As DorleVo.NavTabControl
    Friend WithEvents tabAuthorise As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabPricedVhc As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptPricedVhc As DorleVo.DmsReport

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesLedgerAuthoriseInternal))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.btnAuthorise = New DorleVo.DmsButton()
        Me.TabMain = New DorleVo.NavTabControl()
        Me.tabAuthorise = New DevExpress.XtraTab.XtraTabPage()
        Me.tabPricedVhc = New DevExpress.XtraTab.XtraTabPage()
        Me.rptPricedVhc = New DorleVo.DmsReport()
        CType(Me.TabMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabMain.SuspendLayout()
        Me.tabAuthorise.SuspendLayout()
        Me.tabPricedVhc.SuspendLayout()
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
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = False
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = True
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CacheResults = False
        Me.DmsReport1.CaptionHeight = 17
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        Me.DmsReport1.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.DmsReport1.DmsDataControl = clsDmsData1
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = True
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Grand
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(3, 3)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(897, 383)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 1
        Me.DmsReport1.TimeAwareColouring = False
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = True
        '
        'btnAuthorise
        '
        Me.btnAuthorise.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAuthorise.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAuthorise.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAuthorise.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAuthorise.Appearance.Options.UseBackColor = True
        Me.btnAuthorise.Appearance.Options.UseFont = True
        Me.btnAuthorise.Appearance.Options.UseForeColor = True
        Me.btnAuthorise.DefaultButton = False
        Me.btnAuthorise.DmsDataControl = Nothing
        Me.btnAuthorise.Enabled = False
        Me.btnAuthorise.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAuthorise.Location = New System.Drawing.Point(819, 390)
        Me.btnAuthorise.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAuthorise.Name = "btnAuthorise"
        Me.btnAuthorise.Size = New System.Drawing.Size(75, 23)
        Me.btnAuthorise.TabIndex = 2
        Me.btnAuthorise.Text = "Authorise"
        Me.btnAuthorise.UseVisualStyleBackColor = False
        '
        'TabMain
        '
        Me.TabMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabMain.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabMain.AppearancePage.Header.Options.UseFont = True
        Me.TabMain.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabMain.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabMain.Location = New System.Drawing.Point(9, 9)
        Me.TabMain.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabMain.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabMain.Name = "TabMain"
        Me.TabMain.SelectedTabPage = Me.tabAuthorise
        Me.TabMain.Size = New System.Drawing.Size(907, 460)
        Me.TabMain.TabIndex = 0
        Me.TabMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabAuthorise, Me.tabPricedVhc})
        '
        'tabAuthorise
        '
        Me.tabAuthorise.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabAuthorise.Appearance.PageClient.Options.UseBackColor = True
        Me.tabAuthorise.Controls.Add(Me.btnAuthorise)
        Me.tabAuthorise.Controls.Add(Me.DmsReport1)
        Me.tabAuthorise.Name = "tabAuthorise"
        Me.tabAuthorise.Size = New System.Drawing.Size(903, 419)
        Me.tabAuthorise.Text = "Authorise Internal"
        '
        'tabPricedVhc
        '
        Me.tabPricedVhc.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabPricedVhc.Appearance.PageClient.Options.UseBackColor = True
        Me.tabPricedVhc.Controls.Add(Me.rptPricedVhc)
        Me.tabPricedVhc.Name = "tabPricedVhc"
        Me.tabPricedVhc.Size = New System.Drawing.Size(903, 419)
        Me.tabPricedVhc.Text = "View Priced VHC's"
        '
        'rptPricedVhc
        '
        Me.rptPricedVhc.AllowColumnMove = False
        Me.rptPricedVhc.AllowSort = True
        Me.rptPricedVhc.AllowUpdate = False
        Me.rptPricedVhc.AllowUpdateOnBlur = False
        Me.rptPricedVhc.AlternatingRows = False
        Me.rptPricedVhc.AutoFilter = True
        Me.rptPricedVhc.CacheResults = False
        Me.rptPricedVhc.CaptionHeight = 17
        Me.rptPricedVhc.CollapseColor = System.Drawing.Color.Empty
        Me.rptPricedVhc.ComboBoxSource = Nothing
        Me.rptPricedVhc.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptPricedVhc.DataMember = ""
        Me.rptPricedVhc.DataSource = Nothing
        Me.rptPricedVhc.DataView = Nothing
        Me.rptPricedVhc.DisableDefaultRightClick = False
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        Me.rptPricedVhc.DmsDataControl = clsDmsData2
        Me.rptPricedVhc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rptPricedVhc.ExpandColor = System.Drawing.Color.Empty
        Me.rptPricedVhc.ExportInProgress = False
        Me.rptPricedVhc.FetchRowStyles = True
        Me.rptPricedVhc.FilterBar = False
        Me.rptPricedVhc.GroupBar = False
        Me.rptPricedVhc.GroupByCaption = Nothing
        Me.rptPricedVhc.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Grand
        Me.rptPricedVhc.Heading = "Priced VHCs"
        Me.rptPricedVhc.Location = New System.Drawing.Point(0, 0)
        Me.rptPricedVhc.LookupDataSource = Nothing
        Me.rptPricedVhc.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptPricedVhc.MarqueeStyle = Nothing
        Me.rptPricedVhc.MultiSelect = False
        Me.rptPricedVhc.Name = "rptPricedVhc"
        Me.rptPricedVhc.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptPricedVhc.ScrollTrack = False
        Me.rptPricedVhc.ShowSelectedCell = True
        Me.rptPricedVhc.Size = New System.Drawing.Size(903, 419)
        Me.rptPricedVhc.SourceDataView = Nothing
        Me.rptPricedVhc.TabIndex = 0
        Me.rptPricedVhc.TimeAwareColouring = False
        Me.rptPricedVhc.ToolTipController = Nothing
        Me.rptPricedVhc.WrapCellPointer = True
        '
        'frmSalesLedgerAuthoriseInternal
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(928, 481)
        Me.Controls.Add(Me.TabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmSalesLedgerAuthoriseInternal.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSalesLedgerAuthoriseInternal.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmSalesLedgerAuthoriseInternal"
        Me.Text = "Authorise Internal Charges [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.TabMain, 0)
        CType(Me.TabMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMain.ResumeLayout(False)
        Me.tabAuthorise.ResumeLayout(False)
        Me.tabPricedVhc.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
