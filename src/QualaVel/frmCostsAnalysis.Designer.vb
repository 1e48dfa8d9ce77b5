Partial Class frmCostsAnalysis
   Inherits TalvoTia.frmDmsBase

   'Form overrides dispose to clean up the component list.
   Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
       If disposing Then
           If Not (components Is Nothing) Then
               components.Dispose()
           End If
       End If
       MyBase.Dispose(disposing)
   End Sub

   'Required by the Windows Form Designer
   Private components As System.ComponentModel.IContainer

   'NOTE: The following procedure is required by the Windows Form Designer
   'It can be modified using the Windows Form Designer.  
   'Do not modify it using the code editor.
   Friend WithEvents rptCostsAnalysis As DorleVo.DmsReport
   Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
   Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
   Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
   Friend WithEvents btnExport As DevExpress.XtraBars.BarButtonItem
   Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
       Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCostsAnalysis))
       Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
       Me.rptCostsAnalysis = New DorleVo.DmsReport()
       Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
       Me.btnExport = New DevExpress.XtraBars.BarButtonItem()
       Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
       Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
       Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
       CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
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
       'rptCostsAnalysis
       '
       Me.rptCostsAnalysis.AllowColumnMove = False
       Me.rptCostsAnalysis.AllowSort = True
       Me.rptCostsAnalysis.AllowUpdate = False
       Me.rptCostsAnalysis.AllowUpdateOnBlur = True
       Me.rptCostsAnalysis.AlternatingRows = True
       Me.rptCostsAnalysis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
           Or System.Windows.Forms.AnchorStyles.Left) _
           Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
       Me.rptCostsAnalysis.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.rptCostsAnalysis.Appearance.Options.UseFont = True
       Me.rptCostsAnalysis.AutoFilter = True
       Me.rptCostsAnalysis.CacheResults = False
       Me.rptCostsAnalysis.CaptionHeight = 17
       Me.rptCostsAnalysis.CollapseColor = System.Drawing.Color.Black
       Me.rptCostsAnalysis.ComboBoxSource = Nothing
       Me.rptCostsAnalysis.Cursor = System.Windows.Forms.Cursors.Default
       Me.rptCostsAnalysis.DataMember = ""
       Me.rptCostsAnalysis.DataSource = Nothing
       Me.rptCostsAnalysis.DataView = Nothing
       Me.rptCostsAnalysis.DisableDefaultRightClick = False
       DmsDataControl1.NoEvents = False
       DmsDataControl1.OperatingSilent = False
       DmsDataControl1.SessionId = Nothing
       Me.rptCostsAnalysis.DmsDataControl = DmsDataControl1
       Me.rptCostsAnalysis.ExpandColor = System.Drawing.Color.Black
       Me.rptCostsAnalysis.ExportInProgress = False
       Me.rptCostsAnalysis.FetchRowStyles = True
       Me.rptCostsAnalysis.FilterBar = False
       Me.rptCostsAnalysis.GroupBar = False
       Me.rptCostsAnalysis.GroupByCaption = "Drag a column header here to group by that column"
       Me.rptCostsAnalysis.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Summary
       Me.rptCostsAnalysis.Heading = "Report"
       Me.rptCostsAnalysis.Location = New System.Drawing.Point(0, 116)
       Me.rptCostsAnalysis.LookupDataSource = Nothing
       Me.rptCostsAnalysis.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
       Me.rptCostsAnalysis.MarqueeStyle = Nothing
       Me.rptCostsAnalysis.MultiSelect = False
       Me.rptCostsAnalysis.Name = "rptCostsAnalysis"
       Me.rptCostsAnalysis.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
       Me.rptCostsAnalysis.ScrollTrack = False
       Me.rptCostsAnalysis.ShowSelectedCell = True
       Me.rptCostsAnalysis.Size = New System.Drawing.Size(1248, 421)
       Me.rptCostsAnalysis.SourceDataView = Nothing
       Me.rptCostsAnalysis.TabIndex = 2
       Me.rptCostsAnalysis.ToolTipController = Nothing
       Me.rptCostsAnalysis.WrapCellPointer = True
       '
       'RibbonControl1
       '
       Me.RibbonControl1.ExpandCollapseItem.Id = 0
       Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnExport, Me.btnPrint})
       Me.RibbonControl1.LargeImages = Me.imgIcons
       Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
       Me.RibbonControl1.MaxItemId = 2
       Me.RibbonControl1.Name = "RibbonControl1"
       Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
       Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
       Me.RibbonControl1.Size = New System.Drawing.Size(1243, 114)
       Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
       '
       'btnExport
       '
       Me.btnExport.Caption = "Export"
       Me.btnExport.CausesValidation = True
       Me.btnExport.Id = 0
       Me.btnExport.ImageOptions.LargeImageIndex = 8
       Me.btnExport.Name = "btnExport"
       '
       'btnPrint
       '
       Me.btnPrint.Caption = "Print"
       Me.btnPrint.CausesValidation = True
       Me.btnPrint.Id = 1
       Me.btnPrint.ImageOptions.LargeImageIndex = 15
       Me.btnPrint.Name = "btnPrint"
       '
       'RibbonPage1
       '
       Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
       Me.RibbonPage1.Name = "RibbonPage1"
       Me.RibbonPage1.Text = "RibbonPage1"
       '
       'RibbonPageGroup1
       '
       Me.RibbonPageGroup1.ItemLinks.Add(Me.btnExport)
       Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPrint)
       Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
       '
       'frmCostsAnalysis
       '
       Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
       Me.Appearance.Options.UseBackColor = True
       Me.Appearance.Options.UseFont = True
       Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
       Me.ClientSize = New System.Drawing.Size(1248, 568)
       Me.Controls.Add(Me.RibbonControl1)
       Me.Controls.Add(Me.rptCostsAnalysis)
       Me.IconOptions.Icon = CType(resources.GetObject("frmCostsAnalysis.IconOptions.Icon"), System.Drawing.Icon)
       Me.IconOptions.SvgImage = CType(resources.GetObject("frmCostsAnalysis.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
       Me.LookAndFeel.SkinName = "Office 2010 Blue"
       Me.LookAndFeel.UseDefaultLookAndFeel = False
       Me.Name = "frmCostsAnalysis"
       Me.Text = "Costs Analysis [BR: 0 CO: ]"
       Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
       Me.Controls.SetChildIndex(Me.rptCostsAnalysis, 0)
       Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
       CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
       Me.ResumeLayout(False)
       Me.PerformLayout()

   End Sub
End Class
