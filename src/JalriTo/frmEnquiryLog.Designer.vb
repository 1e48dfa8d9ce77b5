Partial Class frmEnquiryLog
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rptEnquiryLog As DorleVo.DmsReport
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnExportCsv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryLog))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.rptEnquiryLog = New DorleVo.DmsReport()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnNew = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportCsv = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label1 = New DorleVo.DmsLabel()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 710)
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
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
        'rptEnquiryLog
        '
        Me.rptEnquiryLog.AllowColumnMove = False
        Me.rptEnquiryLog.AllowSort = False
        Me.rptEnquiryLog.AllowUpdate = False
        Me.rptEnquiryLog.AllowUpdateOnBlur = False
        Me.rptEnquiryLog.AlternatingRows = False
        Me.rptEnquiryLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptEnquiryLog.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptEnquiryLog.Appearance.Options.UseFont = True
        Me.rptEnquiryLog.AutoFilter = True
        Me.rptEnquiryLog.CaptionHeight = 17
        Me.rptEnquiryLog.CollapseColor = System.Drawing.Color.Black
        Me.rptEnquiryLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptEnquiryLog.DataMember = ""
        Me.rptEnquiryLog.DataSource = Nothing
        Me.rptEnquiryLog.DataView = Nothing
        Me.rptEnquiryLog.DmsDataControl = Nothing
        Me.rptEnquiryLog.ExpandColor = System.Drawing.Color.Black
        Me.rptEnquiryLog.FetchRowStyles = True
        Me.rptEnquiryLog.FilterBar = False
        Me.rptEnquiryLog.GroupBar = False
        Me.rptEnquiryLog.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptEnquiryLog.GroupSummary = DorleVo.DmsReport.GroupFooterMode.All
        Me.rptEnquiryLog.Heading = "Report"
        Me.rptEnquiryLog.Location = New System.Drawing.Point(0, 154)
        Me.rptEnquiryLog.MainViewStyle = DorleVo.DmsReport.ViewStyles.Report
        Me.rptEnquiryLog.MarqueeStyle = Nothing
        Me.rptEnquiryLog.MultiSelect = False
        Me.rptEnquiryLog.Name = "rptEnquiryLog"
        Me.rptEnquiryLog.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptEnquiryLog.ScrollTrack = False
        Me.rptEnquiryLog.ShowSelectedCell = True
        Me.rptEnquiryLog.Size = New System.Drawing.Size(1016, 550)
        Me.rptEnquiryLog.SourceDataView = Nothing
        Me.rptEnquiryLog.TabIndex = 2
        Me.rptEnquiryLog.ToolTipController = Nothing
        Me.rptEnquiryLog.WrapCellPointer = True
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.imgIcons
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnNew, Me.btnRefresh, Me.btnClose, Me.btnExportCsv, Me.btnPrint})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 6
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(1016, 116)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnNew
        '
        Me.btnNew.Caption = "Create Enquiry"
        Me.btnNew.CausesValidation = True
        Me.btnNew.Id = 0
        Me.btnNew.ImageOptions.LargeImageIndex = 1
        Me.btnNew.Name = "btnNew"
        '
        'btnRefresh
        '
        Me.btnRefresh.Caption = "Refresh"
        Me.btnRefresh.CausesValidation = True
        Me.btnRefresh.Id = 1
        Me.btnRefresh.ImageOptions.DisabledLargeImageIndex = 1
        Me.btnRefresh.ImageOptions.LargeImageIndex = 10
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 2
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnExportCsv
        '
        Me.btnExportCsv.Caption = "toSpreadsheet"
        Me.btnExportCsv.CausesValidation = True
        Me.btnExportCsv.Id = 4
        Me.btnExportCsv.ImageOptions.LargeImageIndex = 8
        Me.btnExportCsv.Name = "btnExportCsv"
        ToolTipTitleItem3.Text = "To Spreadsheet"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Exports the report to a spreadsheet for further analysis."
        SuperToolTip2.Items.Add(ToolTipTitleItem3)
        SuperToolTip2.Items.Add(ToolTipItem3)
        Me.btnExportCsv.SuperTip = SuperToolTip2
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "Print"
        Me.btnPrint.CausesValidation = True
        Me.btnPrint.Id = 5
        Me.btnPrint.ImageOptions.LargeImageIndex = 15
        Me.btnPrint.Name = "btnPrint"
        ToolTipTitleItem4.Text = "Print"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Prints Report"
        SuperToolTip3.Items.Add(ToolTipTitleItem4)
        SuperToolTip3.Items.Add(ToolTipItem4)
        Me.btnPrint.SuperTip = SuperToolTip3
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnNew)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRefresh)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnExportCsv)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnPrint)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Export && Print"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.DmsLookup1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 114)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 40)
        Me.Panel1.TabIndex = 4
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = True
        Me.DmsLookup1.Amc = 0
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Data"
        Me.DmsLookup1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(144, 8)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "FUNCTIONS"
        Me.DmsLookup1.LookupItemName = "WIN.SALES.STAFF.LIST"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(328, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 1
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SalesPerson Selection"
        Me.Label1.TextAlign = Nothing
        '
        'frmEnquiryLog
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.rptEnquiryLog)
        Me.IsMdiContainer = True
        Me.Name = "frmEnquiryLog"
        Me.Text = "Enquiry Manager"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.rptEnquiryLog, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
