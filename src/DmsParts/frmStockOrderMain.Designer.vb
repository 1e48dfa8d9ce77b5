<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockOrderMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockOrderMain))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.tbCreate = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.tbVOR = New System.Windows.Forms.ToolBarButton()
        Me.tbClose = New System.Windows.Forms.ToolBarButton()
        Me.tbParams = New System.Windows.Forms.ToolBarButton()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tbMain = New DevExpress.XtraTab.XtraTabPage()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnNew = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustomerOrders = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParameters = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbMain.SuspendLayout()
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
        'tbCreate
        '
        Me.tbCreate.Name = "tbCreate"
        Me.tbCreate.Tag = "0"
        Me.tbCreate.Text = "New"
        Me.tbCreate.ToolTipText = "Create New Stock Order"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Tag = "1"
        '
        'tbVOR
        '
        Me.tbVOR.Name = "tbVOR"
        Me.tbVOR.Tag = "2"
        Me.tbVOR.Text = "Customer"
        Me.tbVOR.ToolTipText = "Create Daily Customer Orer"
        '
        'tbClose
        '
        Me.tbClose.Name = "tbClose"
        Me.tbClose.Tag = "3"
        Me.tbClose.Text = "Close"
        '
        'tbParams
        '
        Me.tbParams.Name = "tbParams"
        Me.tbParams.Tag = "4"
        Me.tbParams.Text = "Parameters"
        Me.tbParams.ToolTipText = "Order Parameters"
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = False
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CaptionHeight = 17
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = ""
        Me.DmsReport1.DmsDataControl = ClsDmsData1
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = True
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(10, 14)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(816, 386)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 3
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = True
        '
        'TabControl1
        '
        Me.TabControl1.AllowDrop = True
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(0, 127)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tbMain
        Me.TabControl1.Size = New System.Drawing.Size(840, 434)
        Me.TabControl1.TabIndex = 4
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbMain})
        '
        'tbMain
        '
        Me.tbMain.Controls.Add(Me.DmsReport1)
        Me.tbMain.Name = "tbMain"
        Me.tbMain.Size = New System.Drawing.Size(838, 409)
        Me.tbMain.Text = " Stock Orders"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.AllowDrawArrow = False
        Me.RibbonControl1.ExpandCollapseItem.AllowDrawArrowInMenu = False
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.RibbonControl1.SearchEditItem, Me.btnNew, Me.btnCustomerOrders, Me.btnParameters, Me.btnClose})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 4
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(840, 126)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnNew
        '
        Me.btnNew.Caption = "Create"
        Me.btnNew.CausesValidation = True
        Me.btnNew.Id = 0
        Me.btnNew.ImageOptions.LargeImageIndex = 1
        Me.btnNew.Name = "btnNew"
        ToolTipTitleItem1.Text = "Create"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Create Stock Order"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnNew.SuperTip = SuperToolTip1
        '
        'btnCustomerOrders
        '
        Me.btnCustomerOrders.Caption = "Customer"
        Me.btnCustomerOrders.CausesValidation = True
        Me.btnCustomerOrders.Id = 1
        Me.btnCustomerOrders.ImageOptions.LargeImageIndex = 5
        Me.btnCustomerOrders.Name = "btnCustomerOrders"
        ToolTipTitleItem2.Text = "Customer Order"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Create Orders for supply of products ordered by Customers (eg VOR Order)"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnCustomerOrders.SuperTip = SuperToolTip2
        '
        'btnParameters
        '
        Me.btnParameters.Caption = "Parameters"
        Me.btnParameters.CausesValidation = True
        Me.btnParameters.Id = 2
        Me.btnParameters.ImageOptions.LargeImageIndex = 12
        Me.btnParameters.Name = "btnParameters"
        ToolTipTitleItem3.Text = "Parameters"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Update Stock Ordering Parameters"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnParameters.SuperTip = SuperToolTip3
        '
        'btnClose
        '
        Me.btnClose.Caption = "Exit"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 3
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnNew)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCustomerOrders)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Create Orders"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnParameters)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Parameters"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Close"
        '
        'frmStockOrderMain
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(840, 561)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.TabControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmStockOrderMain.IconOptions.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmStockOrderMain"
        Me.Text = "Stock Ordering"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbMain.ResumeLayout(False)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbCreate As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tbMain As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbParams As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbVOR As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbClose As System.Windows.Forms.ToolBarButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCustomerOrders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParameters As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
