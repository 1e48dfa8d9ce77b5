<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportGeneratorRunReport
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportGeneratorRunReport))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExoprt = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnMailshot = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpMailshot = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabReport = New DevExpress.XtraTab.XtraTabPage()
        Me.rptReport = New DorleVo.DmsReport()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabReport.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 534)
        Me.StatusBar1.Size = New System.Drawing.Size(736, 24)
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
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnPrint, Me.btnExoprt, Me.btnClose, Me.btnMailshot})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 4
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(736, 116)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "Print"
        Me.btnPrint.CausesValidation = True
        Me.btnPrint.Id = 0
        Me.btnPrint.ImageOptions.LargeImageIndex = 15
        Me.btnPrint.Name = "btnPrint"
        '
        'btnExoprt
        '
        Me.btnExoprt.Caption = "Export to Spreadsheet"
        Me.btnExoprt.CausesValidation = True
        Me.btnExoprt.Id = 1
        Me.btnExoprt.ImageOptions.LargeImageIndex = 8
        Me.btnExoprt.Name = "btnExoprt"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 2
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnMailshot
        '
        Me.btnMailshot.Caption = "Mailshot"
        Me.btnMailshot.CausesValidation = True
        Me.btnMailshot.Id = 3
        Me.btnMailshot.ImageOptions.LargeImageIndex = 13
        Me.btnMailshot.Name = "btnMailshot"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.rpMailshot, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPrint)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnExoprt)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Print/Export"
        '
        'rpMailshot
        '
        Me.rpMailshot.ItemLinks.Add(Me.btnMailshot)
        Me.rpMailshot.Name = "rpMailshot"
        Me.rpMailshot.Text = "Mailshot"
        Me.rpMailshot.Visible = False
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Close"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(0, 96)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabReport
        Me.TabControl1.Size = New System.Drawing.Size(736, 440)
        Me.TabControl1.TabIndex = 2
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabReport})
        '
        'tabReport
        '
        Me.tabReport.Controls.Add(Me.rptReport)
        Me.tabReport.Name = "tabReport"
        Me.tabReport.Size = New System.Drawing.Size(730, 412)
        Me.tabReport.Text = "Report"
        '
        'rptReport
        '
        Me.rptReport.AllowColumnMove = True
        Me.rptReport.AllowSort = True
        Me.rptReport.AllowUpdate = False
        Me.rptReport.AllowUpdateOnBlur = False
        Me.rptReport.AlternatingRows = False
        Me.rptReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptReport.AutoFilter = True
        Me.rptReport.CaptionHeight = 17
        Me.rptReport.CollapseColor = System.Drawing.Color.Black
        Me.rptReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptReport.DataMember = ""
        Me.rptReport.DataSource = Nothing
        Me.rptReport.DataView = Nothing
        Me.rptReport.DmsDataControl = Nothing
        Me.rptReport.ExpandColor = System.Drawing.Color.Black
        Me.rptReport.FetchRowStyles = True
        Me.rptReport.FilterBar = False
        Me.rptReport.GroupBar = False
        Me.rptReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptReport.Heading = "Report"
        Me.rptReport.Location = New System.Drawing.Point(0, 0)
        Me.rptReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptReport.MarqueeStyle = Nothing
        Me.rptReport.MultiSelect = False
        Me.rptReport.Name = "rptReport"
        Me.rptReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptReport.ScrollTrack = False
        Me.rptReport.ShowSelectedCell = True
        Me.rptReport.Size = New System.Drawing.Size(722, 406)
        Me.rptReport.SourceDataView = Nothing
        Me.rptReport.TabIndex = 0
        Me.rptReport.ToolTipController = Nothing
        Me.rptReport.WrapCellPointer = True
        '
        'frmReportGeneratorRunReport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(736, 558)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "frmReportGeneratorRunReport"
        Me.Text = "Run Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabReport.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabReport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptReport As DorleVo.DmsReport
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExoprt As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnMailshot As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpMailshot As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
