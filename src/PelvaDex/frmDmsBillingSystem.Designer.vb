<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsBillingSystem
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsBillingSystem))
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDmsBilling = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateTraining = New DevExpress.XtraBars.BarButtonItem()
        Me.btnActiveTrainingLogs = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRelicence = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransactionBillingSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.btnTransactionBilling = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rptCustomers = New DorleVo.DmsReport()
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
        'RibbonControl1
        '
        Me.RibbonControl1.AllowMinimizeRibbon = False
        Me.RibbonControl1.AllowMinimizeRibbonOnDoubleClick = False
        Me.RibbonControl1.AllowTrimPageText = False
        Me.RibbonControl1.BackColor = System.Drawing.Color.AliceBlue
        Me.RibbonControl1.DrawGroupCaptions = DevExpress.Utils.DefaultBoolean.[False]
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.ForeColor = System.Drawing.Color.Gray
        Me.RibbonControl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnSetup, Me.btnClose, Me.btnExport, Me.btnDmsBilling, Me.btnCreateTraining, Me.btnActiveTrainingLogs, Me.btnRelicence, Me.BarButtonItem1, Me.btnTransactionBillingSetup, Me.btnTransactionBilling, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 12
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.OptionsAnimation.PageCategoryShowAnimation = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.OptionsPageCategories.AutoCorrectForeColor = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl1.OptionsStubGlyphs.AllowStubGlyphs = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office365
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1011, 98)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnSetup
        '
        Me.btnSetup.Caption = "New Customer"
        Me.btnSetup.CausesValidation = True
        Me.btnSetup.Id = 0
        Me.btnSetup.ImageOptions.LargeImageIndex = 3
        Me.btnSetup.Name = "btnSetup"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 1
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnExport
        '
        Me.btnExport.Caption = "Export"
        Me.btnExport.CausesValidation = True
        Me.btnExport.Id = 2
        Me.btnExport.ImageOptions.LargeImageIndex = 8
        Me.btnExport.Name = "btnExport"
        '
        'btnDmsBilling
        '
        Me.btnDmsBilling.Caption = "Monthly Billing"
        Me.btnDmsBilling.CausesValidation = True
        Me.btnDmsBilling.Id = 3
        Me.btnDmsBilling.ImageOptions.LargeImageIndex = 17
        Me.btnDmsBilling.Name = "btnDmsBilling"
        '
        'btnCreateTraining
        '
        Me.btnCreateTraining.Caption = "Create"
        Me.btnCreateTraining.CausesValidation = True
        Me.btnCreateTraining.Id = 4
        Me.btnCreateTraining.ImageOptions.LargeImageIndex = 1
        Me.btnCreateTraining.Name = "btnCreateTraining"
        '
        'btnActiveTrainingLogs
        '
        Me.btnActiveTrainingLogs.Caption = "Progress"
        Me.btnActiveTrainingLogs.CausesValidation = True
        Me.btnActiveTrainingLogs.Id = 5
        Me.btnActiveTrainingLogs.ImageOptions.LargeImageIndex = 22
        Me.btnActiveTrainingLogs.Name = "btnActiveTrainingLogs"
        '
        'btnRelicence
        '
        Me.btnRelicence.Caption = "Relicence"
        Me.btnRelicence.CausesValidation = True
        Me.btnRelicence.Id = 6
        Me.btnRelicence.ImageOptions.LargeImageIndex = 17
        Me.btnRelicence.Name = "btnRelicence"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Project" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Management"
        Me.BarButtonItem1.CausesValidation = True
        Me.BarButtonItem1.Id = 7
        Me.BarButtonItem1.ImageOptions.LargeImageIndex = 4
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnTransactionBillingSetup
        '
        Me.btnTransactionBillingSetup.Caption = "Transaction Billing"
        Me.btnTransactionBillingSetup.Id = 8
        Me.btnTransactionBillingSetup.ImageOptions.SvgImage = CType(resources.GetObject("btnTransactionBillingSetup.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnTransactionBillingSetup.Name = "btnTransactionBillingSetup"
        '
        'btnTransactionBilling
        '
        Me.btnTransactionBilling.Caption = "Transaction Billing"
        Me.btnTransactionBilling.Id = 9
        Me.btnTransactionBilling.ImageOptions.SvgImage = CType(resources.GetObject("btnTransactionBilling.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnTransactionBilling.Name = "btnTransactionBilling"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Old Customers"
        Me.BarButtonItem2.Id = 10
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Additional Item Billing"
        Me.BarButtonItem3.Id = 11
        Me.BarButtonItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup4, Me.RibbonPageGroup5, Me.RibbonPageGroup3, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "PelvaDex"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSetup)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRelicence)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnTransactionBillingSetup)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Setup"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnDmsBilling)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnTransactionBilling)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Billing"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnCreateTraining)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnActiveTrainingLogs)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Sales PO System"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnExport)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Reports"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Close"
        '
        'rptCustomers
        '
        Me.rptCustomers.AllowColumnMove = False
        Me.rptCustomers.AllowSort = True
        Me.rptCustomers.AllowUpdate = False
        Me.rptCustomers.AllowUpdateOnBlur = False
        Me.rptCustomers.AlternatingRows = False
        Me.rptCustomers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptCustomers.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptCustomers.Appearance.Options.UseFont = True
        Me.rptCustomers.AutoFilter = True
        Me.rptCustomers.CacheResults = False
        Me.rptCustomers.CaptionHeight = 17
        Me.rptCustomers.CollapseColor = System.Drawing.Color.Black
        Me.rptCustomers.ComboBoxSource = Nothing
        Me.rptCustomers.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptCustomers.DataMember = ""
        Me.rptCustomers.DataSource = Nothing
        Me.rptCustomers.DataView = Nothing
        Me.rptCustomers.DisableDefaultRightClick = False
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = Nothing
        Me.rptCustomers.DmsDataControl = DmsDataControl1
        Me.rptCustomers.ExpandColor = System.Drawing.Color.Black
        Me.rptCustomers.ExportInProgress = False
        Me.rptCustomers.FetchRowStyles = True
        Me.rptCustomers.FilterBar = False
        Me.rptCustomers.GroupBar = False
        Me.rptCustomers.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptCustomers.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
        Me.rptCustomers.Heading = "Report"
        Me.rptCustomers.Location = New System.Drawing.Point(0, 104)
        Me.rptCustomers.LookupDataSource = Nothing
        Me.rptCustomers.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptCustomers.MarqueeStyle = Nothing
        Me.rptCustomers.MultiSelect = False
        Me.rptCustomers.Name = "rptCustomers"
        Me.rptCustomers.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptCustomers.ScrollTrack = False
        Me.rptCustomers.ShowSelectedCell = True
        Me.rptCustomers.Size = New System.Drawing.Size(1016, 592)
        Me.rptCustomers.SourceDataView = Nothing
        Me.rptCustomers.TabIndex = 2
        Me.rptCustomers.ToolTipController = Nothing
        Me.rptCustomers.WrapCellPointer = True
        '
        'frmDmsBillingSystem
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.rptCustomers)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDmsBillingSystem.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmDmsBillingSystem.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmDmsBillingSystem"
        Me.Text = "DMS Billing System [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.rptCustomers, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rptCustomers As DorleVo.DmsReport
    Friend WithEvents btnExport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDmsBilling As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCreateTraining As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnActiveTrainingLogs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTransactionBillingSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTransactionBilling As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRelicence As DevExpress.XtraBars.BarButtonItem
End Class
