<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSummaryAnalysis
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rptSummary As DorleVo.DmsReport

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSummaryAnalysis))
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.rptSummary = New DorleVo.DmsReport()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 685)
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
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Export"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.ImageOptions.LargeImageIndex = 8
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Export"
        Me.BarButtonItem4.Id = 0
        Me.BarButtonItem4.ImageOptions.LargeImageIndex = 8
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'rptSummary
        '
        Me.rptSummary.AllowColumnMove = False
        Me.rptSummary.AllowSort = True
        Me.rptSummary.AllowUpdate = False
        Me.rptSummary.AllowUpdateOnBlur = True
        Me.rptSummary.AlternatingRows = True
        Me.rptSummary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptSummary.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSummary.Appearance.Options.UseFont = True
        Me.rptSummary.AutoFilter = True
        Me.rptSummary.CaptionHeight = 17
        Me.rptSummary.CollapseColor = System.Drawing.Color.Black
        Me.rptSummary.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSummary.DataMember = ""
        Me.rptSummary.DataSource = Nothing
        Me.rptSummary.DataView = Nothing
        Me.rptSummary.DmsDataControl = Nothing
        Me.rptSummary.ExpandColor = System.Drawing.Color.Black
        Me.rptSummary.FetchRowStyles = True
        Me.rptSummary.FilterBar = False
        Me.rptSummary.GroupBar = False
        Me.rptSummary.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptSummary.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowSum
        Me.rptSummary.Heading = "Report"
        Me.rptSummary.Location = New System.Drawing.Point(9, 9)
        Me.rptSummary.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptSummary.MarqueeStyle = Nothing
        Me.rptSummary.MultiSelect = False
        Me.rptSummary.Name = "rptSummary"
        Me.rptSummary.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSummary.ScrollTrack = False
        Me.rptSummary.ShowSelectedCell = True
        Me.rptSummary.Size = New System.Drawing.Size(1332, 690)
        Me.rptSummary.SourceDataView = Nothing
        Me.rptSummary.TabIndex = 53
        Me.rptSummary.ToolTipController = Nothing
        Me.rptSummary.WrapCellPointer = True
        '
        'frmSummaryAnalysis
        '
        Me.Appearance.Options.UseFont = True
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.rptSummary)
        Me.Name = "frmSummaryAnalysis"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptSummary, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
