<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseLedgerDocumentPost
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPurchaseLedgerDocumentPost))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.PdfExportFormDataBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfExportFormDataBarItem()
        Me.PdfImportFormDataBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfImportFormDataBarItem()
        Me.btnImport = New DorleVo.DmsButton()
        Me.rptInvoiceList = New DorleVo.DmsReport()
        Me.picInvoice = New DevExpress.XtraEditors.PictureEdit()
        Me.PdfBarController1 = New DevExpress.XtraPdfViewer.Bars.PdfBarController(Me.components)
        Me.PdfViewer1 = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.postInvoicePanel = New System.Windows.Forms.Panel()
        Me.btnRefresh = New DorleVo.DmsButton()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.radPlPurchaseInvoice = New System.Windows.Forms.RadioButton()
        Me.radVehicleInvoice = New System.Windows.Forms.RadioButton()
        Me.btnClose = New DorleVo.DmsButton()
        Me.btnNoPost = New DorleVo.DmsButton()
        Me.ImageSlider1 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.lblEmail = New DorleVo.DmsLabel()
        Me.btnCopyEmail = New DorleVo.DmsButton()
        CType(Me.picInvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PdfBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageSlider1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(5, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1359, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(5, 718)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1359, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(5, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 718)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1364, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 718)
        '
        'PdfExportFormDataBarItem1
        '
        Me.PdfExportFormDataBarItem1.Caption = "Export"
        Me.PdfExportFormDataBarItem1.Enabled = False
        Me.PdfExportFormDataBarItem1.Id = 0
        Me.PdfExportFormDataBarItem1.Name = "PdfExportFormDataBarItem1"
        ToolTipTitleItem1.Text = "Export"
        ToolTipItem1.Text = "Export form data to a file."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.PdfExportFormDataBarItem1.SuperTip = SuperToolTip1
        '
        'PdfImportFormDataBarItem1
        '
        Me.PdfImportFormDataBarItem1.Caption = "Import"
        Me.PdfImportFormDataBarItem1.Enabled = False
        Me.PdfImportFormDataBarItem1.Id = 1
        Me.PdfImportFormDataBarItem1.Name = "PdfImportFormDataBarItem1"
        ToolTipTitleItem2.Text = "Import"
        ToolTipItem2.Text = "Import form data from a file."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.PdfImportFormDataBarItem1.SuperTip = SuperToolTip2
        '
        'btnImport
        '
        Me.btnImport.AllowDrop = True
        Me.btnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnImport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnImport.Appearance.Options.UseBackColor = True
        Me.btnImport.Appearance.Options.UseForeColor = True
        Me.btnImport.DefaultButton = False
        Me.btnImport.DmsDataControl = Nothing
        Me.btnImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImport.ImageOptions.SvgImage = CType(resources.GetObject("btnImport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImport.Location = New System.Drawing.Point(1212, 40)
        Me.btnImport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(149, 56)
        Me.btnImport.TabIndex = 2
        Me.btnImport.Text = "Import or Drag/Drog"
        Me.btnImport.UseVisualStyleBackColor = False
        '
        'rptInvoiceList
        '
        Me.rptInvoiceList.AllowColumnMove = True
        Me.rptInvoiceList.AllowSort = True
        Me.rptInvoiceList.AllowUpdate = False
        Me.rptInvoiceList.AllowUpdateOnBlur = False
        Me.rptInvoiceList.AlternatingRows = False
        Me.rptInvoiceList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptInvoiceList.Appearance.BackColor = System.Drawing.Color.Blue
        Me.rptInvoiceList.Appearance.BackColor2 = System.Drawing.Color.PowderBlue
        Me.rptInvoiceList.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptInvoiceList.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptInvoiceList.Appearance.Options.UseBackColor = True
        Me.rptInvoiceList.Appearance.Options.UseBorderColor = True
        Me.rptInvoiceList.Appearance.Options.UseFont = True
        Me.rptInvoiceList.AutoFilter = True
        Me.rptInvoiceList.CaptionHeight = 0
        Me.rptInvoiceList.CollapseColor = System.Drawing.Color.Empty
        Me.rptInvoiceList.ComboBoxSource = Nothing
        Me.rptInvoiceList.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptInvoiceList.DataMember = ""
        Me.rptInvoiceList.DataSource = Nothing
        Me.rptInvoiceList.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.rptInvoiceList.DmsDataControl = clsDmsData1
        Me.rptInvoiceList.ExpandColor = System.Drawing.Color.Empty
        Me.rptInvoiceList.ExportInProgress = False
        Me.rptInvoiceList.FetchRowStyles = False
        Me.rptInvoiceList.FilterBar = False
        Me.rptInvoiceList.GroupBar = False
        Me.rptInvoiceList.GroupByCaption = Nothing
        Me.rptInvoiceList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sum
        Me.rptInvoiceList.Heading = Nothing
        Me.rptInvoiceList.Location = New System.Drawing.Point(1, 13)
        Me.rptInvoiceList.LookupDataSource = Nothing
        Me.rptInvoiceList.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptInvoiceList.MarqueeStyle = Nothing
        Me.rptInvoiceList.MultiSelect = False
        Me.rptInvoiceList.Name = "rptInvoiceList"
        Me.rptInvoiceList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptInvoiceList.ScrollTrack = False
        Me.rptInvoiceList.ShowSelectedCell = True
        Me.rptInvoiceList.Size = New System.Drawing.Size(1070, 186)
        Me.rptInvoiceList.SourceDataView = Nothing
        Me.rptInvoiceList.TabIndex = 3
        Me.rptInvoiceList.ToolTipController = Nothing
        Me.rptInvoiceList.WrapCellPointer = False
        '
        'picInvoice
        '
        Me.picInvoice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picInvoice.Location = New System.Drawing.Point(91, 206)
        Me.picInvoice.Name = "picInvoice"
        Me.picInvoice.Properties.AllowDisposeImage = True
        Me.picInvoice.Properties.AllowScrollOnMouseWheel = DevExpress.Utils.DefaultBoolean.[False]
        Me.picInvoice.Properties.AllowZoom = DevExpress.Utils.DefaultBoolean.[True]
        Me.picInvoice.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picInvoice.Properties.ShowZoomSubMenu = DevExpress.Utils.DefaultBoolean.[True]
        Me.picInvoice.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.picInvoice.Size = New System.Drawing.Size(521, 485)
        Me.picInvoice.TabIndex = 4
        '
        'PdfBarController1
        '
        Me.PdfBarController1.BarItems.Add(Me.PdfExportFormDataBarItem1)
        Me.PdfBarController1.BarItems.Add(Me.PdfImportFormDataBarItem1)
        '
        'PdfViewer1
        '
        Me.PdfViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PdfViewer1.AutoScroll = True
        Me.PdfViewer1.AutoSize = True
        Me.PdfViewer1.CursorMode = DevExpress.XtraPdfViewer.PdfCursorMode.MarqueeZoom
        Me.PdfViewer1.HighlightFormFields = True
        Me.PdfViewer1.Location = New System.Drawing.Point(1, 206)
        Me.PdfViewer1.Name = "PdfViewer1"
        Me.PdfViewer1.NavigationPaneInitialVisibility = DevExpress.XtraPdfViewer.PdfNavigationPaneVisibility.Visible
        Me.PdfViewer1.NavigationPanePageVisibility = DevExpress.XtraPdfViewer.PdfNavigationPanePageVisibility.Pages
        Me.PdfViewer1.Size = New System.Drawing.Size(600, 512)
        Me.PdfViewer1.TabIndex = 10
        Me.PdfViewer1.ZoomMode = DevExpress.XtraPdfViewer.PdfZoomMode.FitToVisible
        '
        'postInvoicePanel
        '
        Me.postInvoicePanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.postInvoicePanel.Location = New System.Drawing.Point(607, 206)
        Me.postInvoicePanel.Name = "postInvoicePanel"
        Me.postInvoicePanel.Size = New System.Drawing.Size(754, 512)
        Me.postInvoicePanel.TabIndex = 15
        '
        'btnRefresh
        '
        Me.btnRefresh.AllowDrop = True
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRefresh.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRefresh.Appearance.Options.UseBackColor = True
        Me.btnRefresh.Appearance.Options.UseForeColor = True
        Me.btnRefresh.DefaultButton = False
        Me.btnRefresh.DmsDataControl = Nothing
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.ImageOptions.SvgImage = CType(resources.GetObject("btnRefresh.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRefresh.Location = New System.Drawing.Point(1077, 41)
        Me.btnRefresh.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(129, 56)
        Me.btnRefresh.TabIndex = 20
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = False
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioGroup1.Location = New System.Drawing.Point(1077, 162)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Size = New System.Drawing.Size(284, 37)
        Me.RadioGroup1.TabIndex = 25
        '
        'radPlPurchaseInvoice
        '
        Me.radPlPurchaseInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.radPlPurchaseInvoice.AutoSize = True
        Me.radPlPurchaseInvoice.BackColor = System.Drawing.Color.Transparent
        Me.radPlPurchaseInvoice.Checked = True
        Me.radPlPurchaseInvoice.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radPlPurchaseInvoice.Location = New System.Drawing.Point(1094, 171)
        Me.radPlPurchaseInvoice.Name = "radPlPurchaseInvoice"
        Me.radPlPurchaseInvoice.Size = New System.Drawing.Size(112, 19)
        Me.radPlPurchaseInvoice.TabIndex = 26
        Me.radPlPurchaseInvoice.TabStop = True
        Me.radPlPurchaseInvoice.Text = "Purchase Ledger"
        Me.radPlPurchaseInvoice.UseVisualStyleBackColor = False
        '
        'radVehicleInvoice
        '
        Me.radVehicleInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.radVehicleInvoice.AutoSize = True
        Me.radVehicleInvoice.BackColor = System.Drawing.Color.Transparent
        Me.radVehicleInvoice.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radVehicleInvoice.Location = New System.Drawing.Point(1239, 171)
        Me.radVehicleInvoice.Name = "radVehicleInvoice"
        Me.radVehicleInvoice.Size = New System.Drawing.Size(103, 19)
        Me.radVehicleInvoice.TabIndex = 27
        Me.radVehicleInvoice.Text = "Vehicle Invoice"
        Me.radVehicleInvoice.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.AllowDrop = True
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.AppearanceHovered.Options.UseBackColor = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.ImageOptions.SvgImage = CType(resources.GetObject("btnClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClose.Location = New System.Drawing.Point(1212, 103)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(149, 56)
        Me.btnClose.TabIndex = 32
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnNoPost
        '
        Me.btnNoPost.AllowDrop = True
        Me.btnNoPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNoPost.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNoPost.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNoPost.Appearance.Options.UseBackColor = True
        Me.btnNoPost.Appearance.Options.UseForeColor = True
        Me.btnNoPost.DefaultButton = False
        Me.btnNoPost.DmsDataControl = Nothing
        Me.btnNoPost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNoPost.ImageOptions.SvgImage = CType(resources.GetObject("btnNoPost.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnNoPost.Location = New System.Drawing.Point(1077, 103)
        Me.btnNoPost.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNoPost.Name = "btnNoPost"
        Me.btnNoPost.Size = New System.Drawing.Size(129, 56)
        Me.btnNoPost.TabIndex = 33
        Me.btnNoPost.Text = "Not an Invoice"
        Me.btnNoPost.UseVisualStyleBackColor = False
        '
        'ImageSlider1
        '
        Me.ImageSlider1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ImageSlider1.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.ScaleOnView
        Me.ImageSlider1.Location = New System.Drawing.Point(1, 206)
        Me.ImageSlider1.Name = "ImageSlider1"
        Me.ImageSlider1.Size = New System.Drawing.Size(96, 485)
        Me.ImageSlider1.TabIndex = 38
        Me.ImageSlider1.Text = "ImageSlider1"
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(1077, 13)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(0, 13)
        Me.DmsLabel1.TabIndex = 43
        Me.DmsLabel1.TextAlign = Nothing
        '
        'lblEmail
        '
        Me.lblEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEmail.ImageAlign = Nothing
        Me.lblEmail.Location = New System.Drawing.Point(1078, 13)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(0, 13)
        Me.lblEmail.TabIndex = 44
        Me.lblEmail.TextAlign = Nothing
        '
        'btnCopyEmail
        '
        Me.btnCopyEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCopyEmail.DefaultButton = False
        Me.btnCopyEmail.DmsDataControl = Nothing
        Me.btnCopyEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyEmail.ImageOptions.SvgImage = CType(resources.GetObject("btnCopyEmail.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCopyEmail.Location = New System.Drawing.Point(1329, 1)
        Me.btnCopyEmail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCopyEmail.Name = "btnCopyEmail"
        Me.btnCopyEmail.Size = New System.Drawing.Size(32, 38)
        Me.btnCopyEmail.TabIndex = 49
        Me.btnCopyEmail.UseVisualStyleBackColor = False
        '
        'frmPurchaseLedgerDocumentPost
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1364, 718)
        Me.Controls.Add(Me.btnCopyEmail)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.ImageSlider1)
        Me.Controls.Add(Me.btnNoPost)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.radVehicleInvoice)
        Me.Controls.Add(Me.radPlPurchaseInvoice)
        Me.Controls.Add(Me.RadioGroup1)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.postInvoicePanel)
        Me.Controls.Add(Me.picInvoice)
        Me.Controls.Add(Me.rptInvoiceList)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.PdfViewer1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPurchaseLedgerDocumentPost.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPurchaseLedgerDocumentPost.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPurchaseLedgerDocumentPost"
        Me.Text = "Purchase Ledger Archive and Post [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.barDockControlTop, 0)
        Me.Controls.SetChildIndex(Me.barDockControlBottom, 0)
        Me.Controls.SetChildIndex(Me.barDockControlRight, 0)
        Me.Controls.SetChildIndex(Me.barDockControlLeft, 0)
        Me.Controls.SetChildIndex(Me.PdfViewer1, 0)
        Me.Controls.SetChildIndex(Me.btnImport, 0)
        Me.Controls.SetChildIndex(Me.rptInvoiceList, 0)
        Me.Controls.SetChildIndex(Me.picInvoice, 0)
        Me.Controls.SetChildIndex(Me.postInvoicePanel, 0)
        Me.Controls.SetChildIndex(Me.btnRefresh, 0)
        Me.Controls.SetChildIndex(Me.RadioGroup1, 0)
        Me.Controls.SetChildIndex(Me.radPlPurchaseInvoice, 0)
        Me.Controls.SetChildIndex(Me.radVehicleInvoice, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.btnNoPost, 0)
        Me.Controls.SetChildIndex(Me.ImageSlider1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.lblEmail, 0)
        Me.Controls.SetChildIndex(Me.btnCopyEmail, 0)
        CType(Me.picInvoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PdfBarController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageSlider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnImport As DorleVo.DmsButton
    Friend WithEvents rptInvoiceList As DorleVo.DmsReport
    Friend WithEvents picInvoice As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PdfExportFormDataBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfExportFormDataBarItem
    Friend WithEvents PdfImportFormDataBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfImportFormDataBarItem
    Friend WithEvents PdfBarController1 As DevExpress.XtraPdfViewer.Bars.PdfBarController
    Friend WithEvents PdfViewer1 As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents postInvoicePanel As System.Windows.Forms.Panel
    Friend WithEvents btnRefresh As DorleVo.DmsButton
    Friend WithEvents radVehicleInvoice As RadioButton
    Friend WithEvents radPlPurchaseInvoice As RadioButton
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnNoPost As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents ImageSlider1 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents lblEmail As DorleVo.DmsLabel
    Friend WithEvents btnCopyEmail As DorleVo.DmsButton
End Class
