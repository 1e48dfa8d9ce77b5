<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAutoTraderManageAdverts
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAutoTraderManageAdverts))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.RptMyAdverts = New DorleVo.DmsReport()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.RadialMenu1 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        Me.BtnManageStock = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnManageAdvert = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnViewAdvertOnline = New DevExpress.XtraBars.BarButtonItem()
        Me.BtnSingleSync = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSync = New DevExpress.XtraEditors.SimpleButton()
        Me.ProgressPanel1 = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.BtnRefreshList = New DevExpress.XtraEditors.SimpleButton()
        Me.DmsBranchList1 = New DorleVo.DmsBranchList()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'RptMyAdverts
        '
        Me.RptMyAdverts.AllowColumnMove = True
        Me.RptMyAdverts.AllowSort = True
        Me.RptMyAdverts.AllowUpdate = False
        Me.RptMyAdverts.AllowUpdateOnBlur = False
        Me.RptMyAdverts.AlternatingRows = False
        Me.RptMyAdverts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RptMyAdverts.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptMyAdverts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptMyAdverts.Appearance.Options.UseBorderColor = True
        Me.RptMyAdverts.Appearance.Options.UseFont = True
        Me.RptMyAdverts.AutoFilter = True
        Me.RptMyAdverts.CaptionHeight = 0
        Me.RptMyAdverts.CollapseColor = System.Drawing.Color.Empty
        Me.RptMyAdverts.ComboBoxSource = Nothing
        Me.RptMyAdverts.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptMyAdverts.DataMember = ""
        Me.RptMyAdverts.DataSource = Nothing
        Me.RptMyAdverts.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.RptMyAdverts.DmsDataControl = DmsData1
        Me.RptMyAdverts.ExpandColor = System.Drawing.Color.Empty
        Me.RptMyAdverts.ExportInProgress = False
        Me.RptMyAdverts.FetchRowStyles = False
        Me.RptMyAdverts.FilterBar = False
        Me.RptMyAdverts.GroupBar = False
        Me.RptMyAdverts.GroupByCaption = Nothing
        Me.RptMyAdverts.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Footer
        Me.RptMyAdverts.Heading = Nothing
        Me.RptMyAdverts.Location = New System.Drawing.Point(9, 53)
        Me.RptMyAdverts.LookupDataSource = Nothing
        Me.RptMyAdverts.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.RptMyAdverts.MarqueeStyle = Nothing
        Me.RptMyAdverts.MultiSelect = False
        Me.RptMyAdverts.Name = "RptMyAdverts"
        Me.RptMyAdverts.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptMyAdverts.ScrollTrack = False
        Me.RptMyAdverts.ShowSelectedCell = True
        Me.RptMyAdverts.Size = New System.Drawing.Size(967, 512)
        Me.RptMyAdverts.SourceDataView = Nothing
        Me.RptMyAdverts.TabIndex = 2
        Me.RptMyAdverts.ToolTipController = Nothing
        Me.RptMyAdverts.WrapCellPointer = False
        '
        'BtnClose
        '
        Me.BtnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClose.Location = New System.Drawing.Point(851, 582)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(125, 23)
        Me.BtnClose.TabIndex = 3
        Me.BtnClose.Text = "Close"
        '
        'RadialMenu1
        '
        Me.RadialMenu1.InnerRadius = 40
        Me.RadialMenu1.ItemAutoSize = DevExpress.XtraBars.Ribbon.RadialMenuItemAutoSize.Default
        Me.RadialMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BtnManageStock), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnManageAdvert), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnViewAdvertOnline), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnSingleSync)})
        Me.RadialMenu1.Manager = Me.BarManager1
        Me.RadialMenu1.Name = "RadialMenu1"
        '
        'BtnManageStock
        '
        Me.BtnManageStock.Caption = "Manage Stock"
        Me.BtnManageStock.Id = 0
        Me.BtnManageStock.ImageOptions.Image = CType(resources.GetObject("BtnManageStock.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnManageStock.ImageOptions.LargeImage = CType(resources.GetObject("BtnManageStock.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnManageStock.Name = "BtnManageStock"
        '
        'BtnManageAdvert
        '
        Me.BtnManageAdvert.Caption = "Manage Advert"
        Me.BtnManageAdvert.Id = 1
        Me.BtnManageAdvert.ImageOptions.Image = CType(resources.GetObject("BtnManageAdvert.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnManageAdvert.ImageOptions.LargeImage = CType(resources.GetObject("BtnManageAdvert.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnManageAdvert.Name = "BtnManageAdvert"
        '
        'BtnViewAdvertOnline
        '
        Me.BtnViewAdvertOnline.Caption = "View Advert Online"
        Me.BtnViewAdvertOnline.Id = 2
        Me.BtnViewAdvertOnline.ImageOptions.Image = CType(resources.GetObject("BtnViewAdvertOnline.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnViewAdvertOnline.ImageOptions.LargeImage = CType(resources.GetObject("BtnViewAdvertOnline.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnViewAdvertOnline.Name = "BtnViewAdvertOnline"
        '
        'BtnSingleSync
        '
        Me.BtnSingleSync.Caption = "Sync"
        Me.BtnSingleSync.Id = 3
        Me.BtnSingleSync.ImageOptions.Image = My.Resources.Resources.refreshallpivottable_16x16
        Me.BtnSingleSync.ImageOptions.LargeImage = My.Resources.Resources.refreshallpivottable_32x32
        Me.BtnSingleSync.Name = "BtnSingleSync"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BtnManageStock, Me.BtnManageAdvert, Me.BtnViewAdvertOnline, Me.BtnSingleSync})
        Me.BarManager1.MaxItemId = 4
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(985, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 614)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(985, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 614)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(985, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 614)
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 7.75!)
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(12, 21)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(297, 12)
        Me.LabelControl28.TabIndex = 8
        Me.LabelControl28.Text = "Use they Sync button to merge advertising data from AutoTrader."
        '
        'BtnSync
        '
        Me.BtnSync.Location = New System.Drawing.Point(320, 17)
        Me.BtnSync.Name = "BtnSync"
        Me.BtnSync.Size = New System.Drawing.Size(125, 23)
        Me.BtnSync.TabIndex = 13
        Me.BtnSync.Text = "Sync"
        '
        'ProgressPanel1
        '
        Me.ProgressPanel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressPanel1.Appearance.Options.UseBackColor = True
        Me.ProgressPanel1.Caption = ""
        Me.ProgressPanel1.Description = ""
        Me.ProgressPanel1.Location = New System.Drawing.Point(315, 229)
        Me.ProgressPanel1.Name = "ProgressPanel1"
        Me.ProgressPanel1.Size = New System.Drawing.Size(365, 66)
        Me.ProgressPanel1.TabIndex = 19
        Me.ProgressPanel1.Text = "ProgressPanel1"
        Me.ProgressPanel1.Visible = False
        '
        'BtnRefreshList
        '
        Me.BtnRefreshList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnRefreshList.Location = New System.Drawing.Point(851, 17)
        Me.BtnRefreshList.Name = "BtnRefreshList"
        Me.BtnRefreshList.Size = New System.Drawing.Size(125, 23)
        Me.BtnRefreshList.TabIndex = 24
        Me.BtnRefreshList.Text = "Refresh List"
        '
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = 1
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New System.Drawing.Point(525, 17)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "branch"
        Me.DmsBranchList1.Size = New System.Drawing.Size(224, 25)
        Me.DmsBranchList1.SungleBranch = False
        Me.DmsBranchList1.TabIndex = 36
        '
        'FrmAutoTraderManageAdverts
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(985, 614)
        Me.Controls.Add(Me.DmsBranchList1)
        Me.Controls.Add(Me.BtnRefreshList)
        Me.Controls.Add(Me.ProgressPanel1)
        Me.Controls.Add(Me.BtnSync)
        Me.Controls.Add(Me.LabelControl28)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.RptMyAdverts)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Icon = CType(resources.GetObject("FrmAutoTraderManageAdverts.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "FrmAutoTraderManageAdverts"
        Me.Text = "Manage AutoTrader Adverts"
        Me.Controls.SetChildIndex(Me.barDockControlTop, 0)
        Me.Controls.SetChildIndex(Me.barDockControlBottom, 0)
        Me.Controls.SetChildIndex(Me.barDockControlRight, 0)
        Me.Controls.SetChildIndex(Me.barDockControlLeft, 0)
        Me.Controls.SetChildIndex(Me.RptMyAdverts, 0)
        Me.Controls.SetChildIndex(Me.BtnClose, 0)
        Me.Controls.SetChildIndex(Me.LabelControl28, 0)
        Me.Controls.SetChildIndex(Me.BtnSync, 0)
        Me.Controls.SetChildIndex(Me.ProgressPanel1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.BtnRefreshList, 0)
        Me.Controls.SetChildIndex(Me.DmsBranchList1, 0)
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RptMyAdverts As DorleVo.DmsReport
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RadialMenu1 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents BtnManageStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BtnManageAdvert As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BtnViewAdvertOnline As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSync As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressPanel1 As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents BtnRefreshList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSingleSync As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DmsBranchList1 As DorleVo.DmsBranchList
End Class
