<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsAssetsVehMaintAuth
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsAssetsVehMaintAuth))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.btnPostInvoice = New DorleVo.DmsButton()
        Me.btnCreatePurchaseOrder = New DorleVo.DmsButton()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.rptHistory = New DorleVo.DmsReport()
        Me.tblHistory = New DorleVo.DmsTable()
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.tblPurchaseOrder = New DorleVo.DmsReport()
        Me.DmsModel1 = New DorleVo.DmsModel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.WebService1 = New DorleVo.SimplyPostCode.WebService()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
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
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(1263, 674)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 1
        Me.DmsButton1.Text = "Close"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(19, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Fleet No"
        Me.Label15.TextAlign = "MiddleLeft"
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(19, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Reg No"
        Me.Label16.TextAlign = "MiddleLeft"
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(187, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Make/Model"
        Me.Label17.TextAlign = "MiddleLeft"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(9, 188)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(1332, 474)
        Me.TabControl1.TabIndex = 6
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DmsLookup2)
        Me.TabPage1.Controls.Add(Me.DmsLabel1)
        Me.TabPage1.Controls.Add(Me.btnPostInvoice)
        Me.TabPage1.Controls.Add(Me.btnCreatePurchaseOrder)
        Me.TabPage1.Controls.Add(Me.DmsTextBox12)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.DmsTextBox11)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.DmsTextBox10)
        Me.TabPage1.Controls.Add(Me.DmsAccountList1)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1326, 446)
        Me.TabPage1.Text = "Purchase Order"
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 8
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Invoice"
        Me.DmsLookup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(88, 225)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupFileName = "DMS.TEXT"
        Me.DmsLookup2.LookupItemName = "ASSETS.MAINTENANCE.COST.CENTRE"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(307, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 27
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(16, 227)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(58, 13)
        Me.DmsLabel1.TabIndex = 26
        Me.DmsLabel1.Text = "Cost Centre"
        Me.DmsLabel1.TextAlign = "MiddleLeft"
        '
        'btnPostInvoice
        '
        Me.btnPostInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPostInvoice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPostInvoice.Appearance.Options.UseFont = True
        Me.btnPostInvoice.DefaultButton = False
        Me.btnPostInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPostInvoice.Location = New System.Drawing.Point(571, 242)
        Me.btnPostInvoice.Name = "btnPostInvoice"
        Me.btnPostInvoice.Size = New System.Drawing.Size(89, 35)
        Me.btnPostInvoice.TabIndex = 25
        Me.btnPostInvoice.Text = "Post Invoice"
        Me.btnPostInvoice.UseVisualStyleBackColor = False
        '
        'btnCreatePurchaseOrder
        '
        Me.btnCreatePurchaseOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCreatePurchaseOrder.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreatePurchaseOrder.Appearance.Options.UseFont = True
        Me.btnCreatePurchaseOrder.DefaultButton = True
        Me.btnCreatePurchaseOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreatePurchaseOrder.Location = New System.Drawing.Point(472, 242)
        Me.btnCreatePurchaseOrder.Name = "btnCreatePurchaseOrder"
        Me.btnCreatePurchaseOrder.Size = New System.Drawing.Size(89, 35)
        Me.btnCreatePurchaseOrder.TabIndex = 14
        Me.btnCreatePurchaseOrder.Text = "Generate P/O"
        Me.btnCreatePurchaseOrder.UseVisualStyleBackColor = False
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 4
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(88, 192)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "invoice"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 13
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox12.Vmc = 0
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(16, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Value"
        Me.Label10.TextAlign = "MiddleLeft"
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 3
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(88, 160)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "invoice"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 12
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox11.Vmc = 0
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(16, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Mileage"
        Me.Label11.TextAlign = "MiddleLeft"
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 2
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(88, 47)
        Me.DmsTextBox10.MultiLine = True
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "invoice"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(408, 104)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 11
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox10.Vmc = 0
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 1
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(88, 16)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "invoice"
        Me.DmsAccountList1.Size = New System.Drawing.Size(408, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 10
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.Supplier
        Me.DmsAccountList1.Vmc = 0
        '
        'Label9
        '
        Me.Label9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(16, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 26)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Description of Work"
        Me.Label9.TextAlign = "MiddleLeft"
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Supplier"
        Me.Label8.TextAlign = "MiddleLeft"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.rptHistory)
        Me.TabPage2.Controls.Add(Me.tblHistory)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1326, 446)
        Me.TabPage2.Text = "Service History"
        '
        'rptHistory
        '
        Me.rptHistory.AllowColumnMove = True
        Me.rptHistory.AllowSort = True
        Me.rptHistory.AllowUpdate = False
        Me.rptHistory.AllowUpdateOnBlur = False
        Me.rptHistory.AlternatingRows = False
        Me.rptHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptHistory.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptHistory.Appearance.Options.UseBorderColor = True
        Me.rptHistory.Appearance.Options.UseFont = True
        Me.rptHistory.AutoFilter = True
        Me.rptHistory.CaptionHeight = 0
        Me.rptHistory.CollapseColor = System.Drawing.Color.Empty
        Me.rptHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptHistory.DataMember = ""
        Me.rptHistory.DataSource = Nothing
        Me.rptHistory.DataView = Nothing
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = Nothing
        Me.rptHistory.DmsDataControl = ClsDmsData1
        Me.rptHistory.ExpandColor = System.Drawing.Color.Empty
        Me.rptHistory.FetchRowStyles = False
        Me.rptHistory.FilterBar = False
        Me.rptHistory.GroupBar = False
        Me.rptHistory.GroupByCaption = Nothing
        Me.rptHistory.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptHistory.Heading = Nothing
        Me.rptHistory.Location = New System.Drawing.Point(9, 9)
        Me.rptHistory.MainViewStyle = DorleVo.DmsReport.ViewStyles.Normal
        Me.rptHistory.MarqueeStyle = Nothing
        Me.rptHistory.MultiSelect = False
        Me.rptHistory.Name = "rptHistory"
        Me.rptHistory.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptHistory.ScrollTrack = False
        Me.rptHistory.ShowSelectedCell = True
        Me.rptHistory.Size = New System.Drawing.Size(1307, 426)
        Me.rptHistory.SourceDataView = Nothing
        Me.rptHistory.TabIndex = 16
        Me.rptHistory.ToolTipController = Nothing
        Me.rptHistory.WrapCellPointer = False
        '
        'tblHistory
        '
        Me.tblHistory.AllowManualSort = False
        Me.tblHistory.AllowMultiSelect = False
        Me.tblHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblHistory.Appearance.Options.UseFont = True
        Me.tblHistory.Backcolor = System.Drawing.Color.Empty
        Me.tblHistory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblHistory.Checked = False
        Me.tblHistory.Cols = 0
        Me.tblHistory.ColumnAutoSize = True
        Me.tblHistory.DmsDataControl = Nothing
        Me.tblHistory.Location = New System.Drawing.Point(9, 9)
        Me.tblHistory.Name = "tblHistory"
        Me.tblHistory.NoRefresh = False
        Me.tblHistory.Size = New System.Drawing.Size(12, 16)
        Me.tblHistory.TabIndex = 15
        Me.tblHistory.TableStyle = DorleVo.DmsTable.Style.Flat
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.tblPurchaseOrder)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1326, 446)
        Me.TabPage3.Text = "OS Purchase Orders"
        '
        'tblPurchaseOrder
        '
        Me.tblPurchaseOrder.AllowColumnMove = False
        Me.tblPurchaseOrder.AllowSort = True
        Me.tblPurchaseOrder.AllowUpdate = False
        Me.tblPurchaseOrder.AllowUpdateOnBlur = False
        Me.tblPurchaseOrder.AlternatingRows = False
        Me.tblPurchaseOrder.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblPurchaseOrder.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPurchaseOrder.Appearance.Options.UseFont = True
        Me.tblPurchaseOrder.AutoFilter = True
        Me.tblPurchaseOrder.CaptionHeight = 0
        Me.tblPurchaseOrder.CollapseColor = System.Drawing.Color.Empty
        Me.tblPurchaseOrder.Cursor = System.Windows.Forms.Cursors.Default
        Me.tblPurchaseOrder.DataMember = ""
        Me.tblPurchaseOrder.DataSource = Nothing
        Me.tblPurchaseOrder.DataView = Nothing
        ClsDmsData2.NoEvents = False
        ClsDmsData2.OperatingSilent = False
        ClsDmsData2.SessionId = Nothing
        Me.tblPurchaseOrder.DmsDataControl = ClsDmsData2
        Me.tblPurchaseOrder.ExpandColor = System.Drawing.Color.Empty
        Me.tblPurchaseOrder.FetchRowStyles = False
        Me.tblPurchaseOrder.FilterBar = False
        Me.tblPurchaseOrder.GroupBar = False
        Me.tblPurchaseOrder.GroupByCaption = Nothing
        Me.tblPurchaseOrder.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.tblPurchaseOrder.Heading = Nothing
        Me.tblPurchaseOrder.Location = New System.Drawing.Point(9, 9)
        Me.tblPurchaseOrder.MainViewStyle = DorleVo.DmsReport.ViewStyles.Normal
        Me.tblPurchaseOrder.MarqueeStyle = Nothing
        Me.tblPurchaseOrder.MultiSelect = False
        Me.tblPurchaseOrder.Name = "tblPurchaseOrder"
        Me.tblPurchaseOrder.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tblPurchaseOrder.ScrollTrack = False
        Me.tblPurchaseOrder.ShowSelectedCell = True
        Me.tblPurchaseOrder.Size = New System.Drawing.Size(1307, 426)
        Me.tblPurchaseOrder.SourceDataView = Nothing
        Me.tblPurchaseOrder.TabIndex = 0
        Me.tblPurchaseOrder.ToolTipController = Nothing
        Me.tblPurchaseOrder.WrapCellPointer = False
        '
        'DmsModel1
        '
        Me.DmsModel1.Amc = 3
        Me.DmsModel1.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel1.Boat = False
        Me.DmsModel1.Caravan = False
        Me.DmsModel1.DmsDataControl = Nothing
        Me.DmsModel1.Location = New System.Drawing.Point(267, 16)
        Me.DmsModel1.MultiValued = False
        Me.DmsModel1.Name = "DmsModel1"
        Me.DmsModel1.PriceListOnly = False
        Me.DmsModel1.ReadOnly = True
        Me.DmsModel1.RecordName = "main"
        Me.DmsModel1.Size = New System.Drawing.Size(649, 32)
        Me.DmsModel1.Svmc = 0
        Me.DmsModel1.TabIndex = 1
        Me.DmsModel1.VehicleType = Nothing
        Me.DmsModel1.ViewOnly = True
        Me.DmsModel1.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(75, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "main"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 0
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(75, 45)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "main"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(187, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Type of Use"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(267, 45)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "main"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(394, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Chassis"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(500, 45)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "main"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(152, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 4
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(676, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Mileage"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 6
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(748, 45)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "main"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 5
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox5.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(187, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Last Service"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 7
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(267, 75)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "main"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 6
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox6.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(394, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Total Maint"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 8
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(500, 75)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "main"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(152, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 7
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox7.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(676, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Maint to Date"
        Me.Label6.TextAlign = "MiddleLeft"
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 9
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(748, 75)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "main"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 8
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox8.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(676, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Balance"
        Me.Label7.TextAlign = "MiddleLeft"
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 10
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(748, 105)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "main"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 9
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox9.Vmc = 0
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(394, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Maintenance Type"
        Me.Label12.TextAlign = "MiddleLeft"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 11
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "main"
        Me.DmsLookup1.Enabled = False
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(500, 105)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "ASSETS.MAINTENANCE.TYPE"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(152, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 24
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 12
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.Enabled = False
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(267, 105)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "main"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 25
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox13.Vmc = 0
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(187, 105)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(69, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Off Fleet Date"
        Me.Label13.TextAlign = "MiddleLeft"
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 13
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.Enabled = False
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(107, 140)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "main"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(496, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 27
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox14.Vmc = 0
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(19, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Contracted to:"
        Me.Label14.TextAlign = "MiddleLeft"
        '
        'WebService1
        '
        Me.WebService1.Credentials = Nothing
        Me.WebService1.Url = "http://www.simplylookupadmin.co.uk/WebService.asmx"
        Me.WebService1.UseDefaultCredentials = False
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 14
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.Enabled = False
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(972, 45)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "main"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 29
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox15.Vmc = 0
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(870, 45)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(87, 13)
        Me.DmsLabel2.TabIndex = 30
        Me.DmsLabel2.Text = "Next Service Date"
        Me.DmsLabel2.TextAlign = "MiddleLeft"
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.Amc = 15
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.Enabled = False
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(972, 75)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.RecordName = "main"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 31
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox16.Vmc = 0
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(870, 75)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(55, 13)
        Me.DmsLabel3.TabIndex = 32
        Me.DmsLabel3.Text = "MOT Expiry"
        Me.DmsLabel3.TextAlign = "MiddleLeft"
        '
        'frmDmsAssetsVehMaintAuth
        '
        Me.AcceptButton = Me.btnCreatePurchaseOrder
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.DmsButton1
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.DmsTextBox16)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsTextBox15)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsTextBox14)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.DmsTextBox13)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DmsTextBox9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DmsTextBox8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DmsTextBox7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsModel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmDmsAssetsVehMaintAuth"
        Me.Text = "Authorise Asset Maintenance"
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.Label17, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.DmsModel1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox7, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox8, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox9, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox13, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox14, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox15, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox16, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsModel1 As DorleVo.DmsModel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents btnCreatePurchaseOrder As DorleVo.DmsButton
    Friend WithEvents tblHistory As DorleVo.DmsTable
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents tblPurchaseOrder As DorleVo.DmsReport
    Friend WithEvents btnPostInvoice As DorleVo.DmsButton
    Friend WithEvents WebService1 As DorleVo.SimplyPostCode.WebService
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents rptHistory As DorleVo.DmsReport
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
End Class
