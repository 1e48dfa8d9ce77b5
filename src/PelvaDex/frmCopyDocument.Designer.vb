<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCopyDocument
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCopyDocument))
        Me.btnCopyGoodsIn = New DorleVo.DmsButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.btnCopyJobCard = New DorleVo.DmsButton()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.btnCopyBatch = New DorleVo.DmsButton()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabInvoices = New DevExpress.XtraTab.XtraTabPage()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.btnCopyInvoice = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabGoodsIn = New DevExpress.XtraTab.XtraTabPage()
        Me.tabService = New DevExpress.XtraTab.XtraTabPage()
        Me.btnServiceInvoices = New DorleVo.DmsButton()
        Me.lblJobCardHeader = New DorleVo.DmsLabel()
        Me.btnIssuesToJob = New DorleVo.DmsButton()
        Me.rptJobCard = New DorleVo.DmsReport()
        Me.tabVehicle = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSearch = New DorleVo.DmsButton()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.rptSalesIssues = New DorleVo.DmsReport()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.tabBatch = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPurchaseOrder = New DevExpress.XtraTab.XtraTabPage()
        Me.btn = New DorleVo.DmsButton()
        Me.btnCopyPurchaseOrder = New DorleVo.DmsButton()
        Me.txtPoNo = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.tabDayEnd = New DevExpress.XtraTab.XtraTabPage()
        Me.btnDayEndReport = New DorleVo.DmsButton()
        Me.txtDayEndDate = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabInvoices.SuspendLayout()
        Me.tabGoodsIn.SuspendLayout()
        Me.tabService.SuspendLayout()
        Me.tabVehicle.SuspendLayout()
        Me.tabBatch.SuspendLayout()
        Me.TabPurchaseOrder.SuspendLayout()
        Me.tabDayEnd.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 510)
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
        'btnCopyGoodsIn
        '
        Me.btnCopyGoodsIn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopyGoodsIn.Appearance.Options.UseFont = True
        Me.btnCopyGoodsIn.DefaultButton = False
        Me.btnCopyGoodsIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyGoodsIn.Location = New System.Drawing.Point(237, 14)
        Me.btnCopyGoodsIn.Name = "btnCopyGoodsIn"
        Me.btnCopyGoodsIn.Size = New System.Drawing.Size(75, 23)
        Me.btnCopyGoodsIn.TabIndex = 4
        Me.btnCopyGoodsIn.Text = "Copy"
        Me.btnCopyGoodsIn.UseVisualStyleBackColor = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(117, 14)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Details"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(13, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Goods In No"
        Me.Label2.TextAlign = Nothing
        '
        'btnCopyJobCard
        '
        Me.btnCopyJobCard.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopyJobCard.Appearance.Options.UseFont = True
        Me.btnCopyJobCard.DefaultButton = False
        Me.btnCopyJobCard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyJobCard.Location = New System.Drawing.Point(237, 14)
        Me.btnCopyJobCard.Name = "btnCopyJobCard"
        Me.btnCopyJobCard.Size = New System.Drawing.Size(75, 23)
        Me.btnCopyJobCard.TabIndex = 6
        Me.btnCopyJobCard.Text = "Job Card"
        Me.btnCopyJobCard.UseVisualStyleBackColor = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(117, 14)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Details"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 5
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox3.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(13, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Job No"
        Me.Label3.TextAlign = Nothing
        '
        'btnCopyBatch
        '
        Me.btnCopyBatch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopyBatch.Appearance.Options.UseFont = True
        Me.btnCopyBatch.DefaultButton = False
        Me.btnCopyBatch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyBatch.Location = New System.Drawing.Point(237, 14)
        Me.btnCopyBatch.Name = "btnCopyBatch"
        Me.btnCopyBatch.Size = New System.Drawing.Size(75, 23)
        Me.btnCopyBatch.TabIndex = 12
        Me.btnCopyBatch.Text = "Copy"
        Me.btnCopyBatch.UseVisualStyleBackColor = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 4
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(117, 14)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Details"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 11
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox4.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(13, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Batch No"
        Me.Label4.TextAlign = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabInvoices
        Me.TabControl1.Size = New System.Drawing.Size(712, 524)
        Me.TabControl1.TabIndex = 5
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabInvoices, Me.tabGoodsIn, Me.tabService, Me.tabVehicle, Me.tabBatch, Me.TabPurchaseOrder, Me.tabDayEnd})
        '
        'tabInvoices
        '
        Me.tabInvoices.Controls.Add(Me.Label9)
        Me.tabInvoices.Controls.Add(Me.btnCopyInvoice)
        Me.tabInvoices.Controls.Add(Me.DmsTextBox1)
        Me.tabInvoices.Controls.Add(Me.Label1)
        Me.tabInvoices.Name = "tabInvoices"
        Me.tabInvoices.Size = New System.Drawing.Size(706, 496)
        Me.tabInvoices.Text = "Invoices"
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(117, 456)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(417, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "To gain a copy of a range of invoices enter the invoice No in the form from-to eg 1-100"
        Me.Label9.TextAlign = Nothing
        '
        'btnCopyInvoice
        '
        Me.btnCopyInvoice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopyInvoice.Appearance.Options.UseFont = True
        Me.btnCopyInvoice.DefaultButton = True
        Me.btnCopyInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyInvoice.Location = New System.Drawing.Point(237, 14)
        Me.btnCopyInvoice.Name = "btnCopyInvoice"
        Me.btnCopyInvoice.Size = New System.Drawing.Size(75, 23)
        Me.btnCopyInvoice.TabIndex = 2
        Me.btnCopyInvoice.Text = "Copy"
        Me.btnCopyInvoice.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(117, 14)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Details"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(13, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Invoice No"
        Me.Label1.TextAlign = Nothing
        '
        'tabGoodsIn
        '
        Me.tabGoodsIn.Controls.Add(Me.btnCopyGoodsIn)
        Me.tabGoodsIn.Controls.Add(Me.Label2)
        Me.tabGoodsIn.Controls.Add(Me.DmsTextBox2)
        Me.tabGoodsIn.Name = "tabGoodsIn"
        Me.tabGoodsIn.Size = New System.Drawing.Size(706, 460)
        Me.tabGoodsIn.Text = "Goods In "
        '
        'tabService
        '
        Me.tabService.Controls.Add(Me.btnServiceInvoices)
        Me.tabService.Controls.Add(Me.lblJobCardHeader)
        Me.tabService.Controls.Add(Me.btnIssuesToJob)
        Me.tabService.Controls.Add(Me.rptJobCard)
        Me.tabService.Controls.Add(Me.Label3)
        Me.tabService.Controls.Add(Me.DmsTextBox3)
        Me.tabService.Controls.Add(Me.btnCopyJobCard)
        Me.tabService.Name = "tabService"
        Me.tabService.Size = New System.Drawing.Size(706, 460)
        Me.tabService.Text = "Service Job Card"
        '
        'btnServiceInvoices
        '
        Me.btnServiceInvoices.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnServiceInvoices.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnServiceInvoices.Appearance.Options.UseFont = True
        Me.btnServiceInvoices.DefaultButton = False
        Me.btnServiceInvoices.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnServiceInvoices.Location = New System.Drawing.Point(618, 96)
        Me.btnServiceInvoices.Name = "btnServiceInvoices"
        Me.btnServiceInvoices.Size = New System.Drawing.Size(75, 23)
        Me.btnServiceInvoices.TabIndex = 8
        Me.btnServiceInvoices.Text = "Invoices"
        Me.btnServiceInvoices.UseVisualStyleBackColor = False
        '
        'lblJobCardHeader
        '
        Me.lblJobCardHeader.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblJobCardHeader.ImageAlign = Nothing
        Me.lblJobCardHeader.Location = New System.Drawing.Point(13, 38)
        Me.lblJobCardHeader.Name = "lblJobCardHeader"
        Me.lblJobCardHeader.Size = New System.Drawing.Size(0, 13)
        Me.lblJobCardHeader.TabIndex = 5
        Me.lblJobCardHeader.TextAlign = Nothing
        '
        'btnIssuesToJob
        '
        Me.btnIssuesToJob.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIssuesToJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIssuesToJob.Appearance.Options.UseFont = True
        Me.btnIssuesToJob.DefaultButton = False
        Me.btnIssuesToJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIssuesToJob.Location = New System.Drawing.Point(618, 56)
        Me.btnIssuesToJob.Name = "btnIssuesToJob"
        Me.btnIssuesToJob.Size = New System.Drawing.Size(75, 23)
        Me.btnIssuesToJob.TabIndex = 7
        Me.btnIssuesToJob.Text = "Parts Issues"
        Me.btnIssuesToJob.UseVisualStyleBackColor = False
        '
        'rptJobCard
        '
        Me.rptJobCard.AllowColumnMove = False
        Me.rptJobCard.AllowSort = True
        Me.rptJobCard.AllowUpdate = False
        Me.rptJobCard.AllowUpdateOnBlur = False
        Me.rptJobCard.AlternatingRows = False
        Me.rptJobCard.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptJobCard.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptJobCard.Appearance.Options.UseFont = True
        Me.rptJobCard.AutoFilter = True
        Me.rptJobCard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptJobCard.CaptionHeight = 17
        Me.rptJobCard.CollapseColor = System.Drawing.Color.Black
        Me.rptJobCard.Cursor = System.Windows.Forms.Cursors.[Default]
        Me.rptJobCard.DataMember = ""
        Me.rptJobCard.DataSource = Nothing
        Me.rptJobCard.DataView = Nothing
        Me.rptJobCard.DmsDataControl = Nothing
        Me.rptJobCard.ExpandColor = System.Drawing.Color.Black
        Me.rptJobCard.FetchRowStyles = True
        Me.rptJobCard.FilterBar = False
        Me.rptJobCard.GroupBar = False
        Me.rptJobCard.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptJobCard.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptJobCard.Heading = "Report"
        Me.rptJobCard.Location = New System.Drawing.Point(16, 64)
        Me.rptJobCard.MainViewStyle = DorleVo.DmsReport.ViewStyles.Normal
        Me.rptJobCard.MarqueeStyle = Nothing
        Me.rptJobCard.MultiSelect = False
        Me.rptJobCard.Name = "rptJobCard"
        Me.rptJobCard.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptJobCard.ScrollTrack = False
        Me.rptJobCard.ShowSelectedCell = True
        Me.rptJobCard.Size = New System.Drawing.Size(586, 366)
        Me.rptJobCard.SourceDataView = Nothing
        Me.rptJobCard.TabIndex = 3
        Me.rptJobCard.ToolTipController = Nothing
        Me.rptJobCard.WrapCellPointer = True
        '
        'tabVehicle
        '
        Me.tabVehicle.Controls.Add(Me.btnSearch)
        Me.tabVehicle.Controls.Add(Me.Label6)
        Me.tabVehicle.Controls.Add(Me.rptSalesIssues)
        Me.tabVehicle.Controls.Add(Me.DmsTextBox5)
        Me.tabVehicle.Controls.Add(Me.Label5)
        Me.tabVehicle.Name = "tabVehicle"
        Me.tabVehicle.Size = New System.Drawing.Size(706, 460)
        Me.tabVehicle.Text = "Vehicles"
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.DefaultButton = False
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Location = New System.Drawing.Point(213, 13)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 10
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(8, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Issues"
        Me.Label6.TextAlign = Nothing
        '
        'rptSalesIssues
        '
        Me.rptSalesIssues.AllowColumnMove = False
        Me.rptSalesIssues.AllowSort = True
        Me.rptSalesIssues.AllowUpdate = False
        Me.rptSalesIssues.AllowUpdateOnBlur = False
        Me.rptSalesIssues.AlternatingRows = False
        Me.rptSalesIssues.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSalesIssues.Appearance.Options.UseFont = True
        Me.rptSalesIssues.AutoFilter = True
        Me.rptSalesIssues.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptSalesIssues.CaptionHeight = 17
        Me.rptSalesIssues.CollapseColor = System.Drawing.Color.Black
        Me.rptSalesIssues.Cursor = System.Windows.Forms.Cursors.[Default]
        Me.rptSalesIssues.DataMember = ""
        Me.rptSalesIssues.DataSource = Nothing
        Me.rptSalesIssues.DataView = Nothing
        Me.rptSalesIssues.DmsDataControl = Nothing
        Me.rptSalesIssues.ExpandColor = System.Drawing.Color.Black
        Me.rptSalesIssues.FetchRowStyles = True
        Me.rptSalesIssues.FilterBar = False
        Me.rptSalesIssues.GroupBar = False
        Me.rptSalesIssues.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptSalesIssues.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptSalesIssues.Heading = "Report"
        Me.rptSalesIssues.Location = New System.Drawing.Point(8, 56)
        Me.rptSalesIssues.MainViewStyle = DorleVo.DmsReport.ViewStyles.Normal
        Me.rptSalesIssues.MarqueeStyle = Nothing
        Me.rptSalesIssues.MultiSelect = False
        Me.rptSalesIssues.Name = "rptSalesIssues"
        Me.rptSalesIssues.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSalesIssues.ScrollTrack = False
        Me.rptSalesIssues.ShowSelectedCell = True
        Me.rptSalesIssues.Size = New System.Drawing.Size(672, 400)
        Me.rptSalesIssues.SourceDataView = Nothing
        Me.rptSalesIssues.TabIndex = 2
        Me.rptSalesIssues.ToolTipController = Nothing
        Me.rptSalesIssues.WrapCellPointer = True
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 5
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(117, 13)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Details"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 9
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox5.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(13, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Stock No"
        Me.Label5.TextAlign = Nothing
        '
        'tabBatch
        '
        Me.tabBatch.Controls.Add(Me.btnCopyBatch)
        Me.tabBatch.Controls.Add(Me.DmsTextBox4)
        Me.tabBatch.Controls.Add(Me.Label4)
        Me.tabBatch.Name = "tabBatch"
        Me.tabBatch.Size = New System.Drawing.Size(706, 460)
        Me.tabBatch.Text = "Batch"
        '
        'TabPurchaseOrder
        '
        Me.TabPurchaseOrder.Controls.Add(Me.btn)
        Me.TabPurchaseOrder.Controls.Add(Me.btnCopyPurchaseOrder)
        Me.TabPurchaseOrder.Controls.Add(Me.txtPoNo)
        Me.TabPurchaseOrder.Controls.Add(Me.Label7)
        Me.TabPurchaseOrder.Name = "TabPurchaseOrder"
        Me.TabPurchaseOrder.Size = New System.Drawing.Size(706, 460)
        Me.TabPurchaseOrder.Text = "Purchase Order"
        '
        'btn
        '
        Me.btn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn.Appearance.Options.UseFont = True
        Me.btn.DefaultButton = False
        Me.btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn.Location = New System.Drawing.Point(376, 18)
        Me.btn.Name = "btn"
        Me.btn.Size = New System.Drawing.Size(75, 23)
        Me.btn.TabIndex = 15
        Me.btn.Text = "Analysis"
        Me.btn.UseVisualStyleBackColor = False
        '
        'btnCopyPurchaseOrder
        '
        Me.btnCopyPurchaseOrder.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopyPurchaseOrder.Appearance.Options.UseFont = True
        Me.btnCopyPurchaseOrder.DefaultButton = False
        Me.btnCopyPurchaseOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyPurchaseOrder.Location = New System.Drawing.Point(280, 18)
        Me.btnCopyPurchaseOrder.Name = "btnCopyPurchaseOrder"
        Me.btnCopyPurchaseOrder.Size = New System.Drawing.Size(75, 23)
        Me.btnCopyPurchaseOrder.TabIndex = 14
        Me.btnCopyPurchaseOrder.Text = "Copy"
        Me.btnCopyPurchaseOrder.UseVisualStyleBackColor = False
        '
        'txtPoNo
        '
        Me.txtPoNo.Amc = 1
        Me.txtPoNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPoNo.IsSage = False
        Me.txtPoNo.Location = New System.Drawing.Point(112, 18)
        Me.txtPoNo.MultiLine = False
        Me.txtPoNo.MultiLineSeperator = "ü"
        Me.txtPoNo.Name = "txtPoNo"
        Me.txtPoNo.Password = False
        Me.txtPoNo.RecordName = "PurchaseOrder"
        Me.txtPoNo.SelectionStart = 0
        Me.txtPoNo.Size = New System.Drawing.Size(152, 24)
        Me.txtPoNo.Svmc = 0
        Me.txtPoNo.TabIndex = 13
        Me.txtPoNo.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.txtPoNo.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Order No"
        Me.Label7.TextAlign = Nothing
        '
        'tabDayEnd
        '
        Me.tabDayEnd.Controls.Add(Me.btnDayEndReport)
        Me.tabDayEnd.Controls.Add(Me.txtDayEndDate)
        Me.tabDayEnd.Controls.Add(Me.Label8)
        Me.tabDayEnd.Name = "tabDayEnd"
        Me.tabDayEnd.Size = New System.Drawing.Size(706, 460)
        Me.tabDayEnd.Text = "Day End Reports"
        '
        'btnDayEndReport
        '
        Me.btnDayEndReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDayEndReport.Appearance.Options.UseFont = True
        Me.btnDayEndReport.DefaultButton = False
        Me.btnDayEndReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDayEndReport.Location = New System.Drawing.Point(272, 16)
        Me.btnDayEndReport.Name = "btnDayEndReport"
        Me.btnDayEndReport.Size = New System.Drawing.Size(75, 23)
        Me.btnDayEndReport.TabIndex = 17
        Me.btnDayEndReport.Text = "Report"
        Me.btnDayEndReport.UseVisualStyleBackColor = False
        '
        'txtDayEndDate
        '
        Me.txtDayEndDate.Amc = 1
        Me.txtDayEndDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDayEndDate.IsSage = False
        Me.txtDayEndDate.Location = New System.Drawing.Point(128, 16)
        Me.txtDayEndDate.MultiLine = False
        Me.txtDayEndDate.MultiLineSeperator = "ü"
        Me.txtDayEndDate.Name = "txtDayEndDate"
        Me.txtDayEndDate.Password = False
        Me.txtDayEndDate.RecordName = "DayEndDate"
        Me.txtDayEndDate.SelectionStart = 0
        Me.txtDayEndDate.Size = New System.Drawing.Size(120, 20)
        Me.txtDayEndDate.Svmc = 0
        Me.txtDayEndDate.TabIndex = 16
        Me.txtDayEndDate.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.txtDayEndDate.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Date"
        Me.Label8.TextAlign = Nothing
        '
        'frmCopyDocument
        '
        Me.AcceptButton = Me.btnCopyInvoice
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(728, 534)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCopyDocument"
        Me.Text = "Copy Document"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabInvoices.ResumeLayout(False)
        Me.tabInvoices.PerformLayout()
        Me.tabGoodsIn.ResumeLayout(False)
        Me.tabGoodsIn.PerformLayout()
        Me.tabService.ResumeLayout(False)
        Me.tabService.PerformLayout()
        Me.tabVehicle.ResumeLayout(False)
        Me.tabVehicle.PerformLayout()
        Me.tabBatch.ResumeLayout(False)
        Me.tabBatch.PerformLayout()
        Me.TabPurchaseOrder.ResumeLayout(False)
        Me.TabPurchaseOrder.PerformLayout()
        Me.tabDayEnd.ResumeLayout(False)
        Me.tabDayEnd.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents btnCopyGoodsIn As DorleVo.DmsButton
    Friend WithEvents btnCopyJobCard As DorleVo.DmsButton
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents btnCopyBatch As DorleVo.DmsButton
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabInvoices As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabGoodsIn As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabService As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabVehicle As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnCopyInvoice As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents tabBatch As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptJobCard As DorleVo.DmsReport
    Friend WithEvents btnIssuesToJob As DorleVo.DmsButton
    Friend WithEvents lblJobCardHeader As DorleVo.DmsLabel
    Friend WithEvents btnServiceInvoices As DorleVo.DmsButton
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents rptSalesIssues As DorleVo.DmsReport
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents TabPurchaseOrder As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents txtPoNo As DorleVo.DmsTextBox
    Friend WithEvents btnCopyPurchaseOrder As DorleVo.DmsButton
    Friend WithEvents btn As DorleVo.DmsButton
    Friend WithEvents tabDayEnd As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents txtDayEndDate As DorleVo.DmsTextBox
    Friend WithEvents btnDayEndReport As DorleVo.DmsButton
    Friend WithEvents Label9 As DorleVo.DmsLabel
End Class
