<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewManageExperian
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

    Friend WithEvents imgListTableImages As System.Windows.Forms.ImageList
    Friend WithEvents chkSelectAll As DorleVo.DmsCheckBox
    Friend WithEvents chkIgnoreExported As DorleVo.DmsCheckBox
    Friend WithEvents reportHidden As DorleVo.DmsReport
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pgb As System.Windows.Forms.ProgressBar
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabCreate As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabExport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabImport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gpNew As System.Windows.Forms.GroupBox
    Friend WithEvents btnNewExtract As DorleVo.DmsButton
    Friend WithEvents pnlPostCodeOuter As System.Windows.Forms.Panel
    Friend WithEvents pnlPostCodeInner As System.Windows.Forms.Panel
    Friend WithEvents dmsTxtPCode As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents chkIgnoreDeleted As DorleVo.DmsCheckBox
    Friend WithEvents rbVehicle As System.Windows.Forms.RadioButton
    Friend WithEvents rbCustomer As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnExport As DorleVo.DmsButton
    Friend WithEvents lvwExtracts As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnImport As DorleVo.DmsButton
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewManageExperian))
        Me.imgListTableImages = New System.Windows.Forms.ImageList()
        Me.ImageList1 = New System.Windows.Forms.ImageList()
        Me.chkIgnoreExported = New DorleVo.DmsCheckBox()
        Me.chkSelectAll = New DorleVo.DmsCheckBox()
        Me.reportHidden = New DorleVo.DmsReport()
        Me.pgb = New System.Windows.Forms.ProgressBar()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabCreate = New DevExpress.XtraTab.XtraTabPage()
        Me.gpNew = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.btnNewExtract = New DorleVo.DmsButton()
        Me.pnlPostCodeOuter = New System.Windows.Forms.Panel()
        Me.pnlPostCodeInner = New System.Windows.Forms.Panel()
        Me.dmsTxtPCode = New System.Windows.Forms.TextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.chkIgnoreDeleted = New DorleVo.DmsCheckBox()
        Me.rbVehicle = New System.Windows.Forms.RadioButton()
        Me.rbCustomer = New System.Windows.Forms.RadioButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.tabExport = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnExport = New DorleVo.DmsButton()
        Me.lvwExtracts = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tabImport = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.btnImport = New DorleVo.DmsButton()
        CType(Me.chkIgnoreExported.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSelectAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabCreate.SuspendLayout()
        Me.gpNew.SuspendLayout()
        Me.pnlPostCodeOuter.SuspendLayout()
        Me.pnlPostCodeInner.SuspendLayout()
        CType(Me.chkIgnoreDeleted.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabExport.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabImport.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 711)
        Me.StatusBar1.Size = New System.Drawing.Size(1152, 24)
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
        'imgListTableImages
        '
        Me.imgListTableImages.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgListTableImages.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgListTableImages.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        '
        'chkIgnoreExported
        '
        Me.chkIgnoreExported.Amc = 0
        Me.chkIgnoreExported.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.chkIgnoreExported.enabled = True
        Me.chkIgnoreExported.FlatStyle = "Flat"
        Me.chkIgnoreExported.Location = New System.Drawing.Point(384, 472)
        Me.chkIgnoreExported.Name = "chkIgnoreExported"
        Me.chkIgnoreExported.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.chkIgnoreExported.Properties.Appearance.Options.UseForeColor = False
        Me.chkIgnoreExported.Properties.Caption = "Ignore previously exported customers"
        Me.chkIgnoreExported.RecordName = Nothing
        Me.chkIgnoreExported.Size = New System.Drawing.Size(224, 19)
        Me.chkIgnoreExported.Svmc = 0
        Me.chkIgnoreExported.TabIndex = 5
        Me.chkIgnoreExported.TabStop = False
        Me.chkIgnoreExported.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIgnoreExported.TextImageRelation = Nothing
        Me.chkIgnoreExported.UseVisualStyleBackColor = False
        Me.chkIgnoreExported.Visible = False
        Me.chkIgnoreExported.Vmc = 0
        '
        'chkSelectAll
        '
        Me.chkSelectAll.Amc = 0
        Me.chkSelectAll.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.chkSelectAll.enabled = True
        Me.chkSelectAll.FlatStyle = "Flat"
        Me.chkSelectAll.Location = New System.Drawing.Point(376, 440)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.chkSelectAll.Properties.Appearance.Options.UseForeColor = False
        Me.chkSelectAll.Properties.Caption = "Select All"
        Me.chkSelectAll.RecordName = Nothing
        Me.chkSelectAll.Size = New System.Drawing.Size(104, 19)
        Me.chkSelectAll.Svmc = 0
        Me.chkSelectAll.TabIndex = 1
        Me.chkSelectAll.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkSelectAll.TextImageRelation = Nothing
        Me.chkSelectAll.UseVisualStyleBackColor = False
        Me.chkSelectAll.Visible = False
        Me.chkSelectAll.Vmc = 0
        '
        'reportHidden
        '
        Me.reportHidden.AllowColumnMove = True
        Me.reportHidden.AllowSort = True
        Me.reportHidden.AllowUpdate = False
        Me.reportHidden.AllowUpdateOnBlur = False
        Me.reportHidden.AlternatingRows = False
        Me.reportHidden.AutoFilter = True
        Me.reportHidden.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.reportHidden.CaptionHeight = 17
        Me.reportHidden.CollapseColor = System.Drawing.Color.Black
        Me.reportHidden.Cursor = System.Windows.Forms.Cursors.Default
        Me.reportHidden.DataMember = ""
        Me.reportHidden.DataSource = Nothing
        Me.reportHidden.DataView = Nothing
        Me.reportHidden.DmsDataControl = Nothing
        Me.reportHidden.ExpandColor = System.Drawing.Color.Black
        Me.reportHidden.FetchRowStyles = True
        Me.reportHidden.FilterBar = False
        Me.reportHidden.GroupBar = False
        Me.reportHidden.GroupByCaption = "Drag a column header here to group by that column"
        Me.reportHidden.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Tree
        Me.reportHidden.Heading = "Report"
        Me.reportHidden.Location = New System.Drawing.Point(64, 464)
        Me.reportHidden.MarqueeStyle = Nothing
        Me.reportHidden.MultiSelect = False
        Me.reportHidden.Name = "reportHidden"
        Me.reportHidden.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.reportHidden.ScrollTrack = False
        Me.reportHidden.ShowSelectedCell = True
        Me.reportHidden.Size = New System.Drawing.Size(272, 56)
        Me.reportHidden.SourceDataView = Nothing
        Me.reportHidden.TabIndex = 14
        Me.reportHidden.Visible = False
        Me.reportHidden.WrapCellPointer = True
        '
        'pgb
        '
        Me.pgb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pgb.Location = New System.Drawing.Point(8, 519)
        Me.pgb.Name = "pgb"
        Me.pgb.Size = New System.Drawing.Size(872, 8)
        Me.pgb.TabIndex = 18
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabCreate
        Me.TabControl1.Size = New System.Drawing.Size(880, 400)
        Me.TabControl1.TabIndex = 24
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabCreate, Me.tabExport, Me.tabImport})
        '
        'tabCreate
        '
        Me.tabCreate.Controls.Add(Me.gpNew)
        Me.tabCreate.Name = "tabCreate"
        Me.tabCreate.Size = New System.Drawing.Size(874, 372)
        Me.tabCreate.Text = "Create Experian Extract"
        '
        'gpNew
        '
        Me.gpNew.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpNew.Controls.Add(Me.DmsTextBox1)
        Me.gpNew.Controls.Add(Me.Label3)
        Me.gpNew.Controls.Add(Me.btnNewExtract)
        Me.gpNew.Controls.Add(Me.pnlPostCodeOuter)
        Me.gpNew.Controls.Add(Me.Label5)
        Me.gpNew.Controls.Add(Me.Label1)
        Me.gpNew.Controls.Add(Me.chkIgnoreDeleted)
        Me.gpNew.Controls.Add(Me.rbVehicle)
        Me.gpNew.Controls.Add(Me.rbCustomer)
        Me.gpNew.Controls.Add(Me.Label2)
        Me.gpNew.Location = New System.Drawing.Point(8, 8)
        Me.gpNew.Name = "gpNew"
        Me.gpNew.Size = New System.Drawing.Size(866, 358)
        Me.gpNew.TabIndex = 24
        Me.gpNew.TabStop = False
        Me.gpNew.Text = "Generate a New Dataset"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(440, 312)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "TranDate"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 24
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox1.Vmc = 0
        '
        'Label3
        '
        Me.Label3.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label3.Appearance.Options.UseForeColor = False
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(312, 312)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Last Transaction Date"
        Me.Label3.TextAlign = "MiddleRight"
        '
        'btnNewExtract
        '
        Me.btnNewExtract.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewExtract.DefaultButton = False
        Me.btnNewExtract.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewExtract.Location = New System.Drawing.Point(746, 304)
        Me.btnNewExtract.Name = "btnNewExtract"
        Me.btnNewExtract.Size = New System.Drawing.Size(112, 23)
        Me.btnNewExtract.TabIndex = 6
        Me.btnNewExtract.Text = "Create New Extract"
        Me.btnNewExtract.UseVisualStyleBackColor = False
        '
        'pnlPostCodeOuter
        '
        Me.pnlPostCodeOuter.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlPostCodeOuter.Controls.Add(Me.pnlPostCodeInner)
        Me.pnlPostCodeOuter.Location = New System.Drawing.Point(192, 304)
        Me.pnlPostCodeOuter.Name = "pnlPostCodeOuter"
        Me.pnlPostCodeOuter.Size = New System.Drawing.Size(82, 22)
        Me.pnlPostCodeOuter.TabIndex = 22
        '
        'pnlPostCodeInner
        '
        Me.pnlPostCodeInner.BackColor = System.Drawing.Color.Yellow
        Me.pnlPostCodeInner.Controls.Add(Me.dmsTxtPCode)
        Me.pnlPostCodeInner.Location = New System.Drawing.Point(1, 1)
        Me.pnlPostCodeInner.Name = "pnlPostCodeInner"
        Me.pnlPostCodeInner.Size = New System.Drawing.Size(80, 20)
        Me.pnlPostCodeInner.TabIndex = 21
        '
        'dmsTxtPCode
        '
        Me.dmsTxtPCode.BackColor = System.Drawing.Color.Yellow
        Me.dmsTxtPCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dmsTxtPCode.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtPCode.ForeColor = System.Drawing.Color.DarkBlue
        Me.dmsTxtPCode.Location = New System.Drawing.Point(2, 2)
        Me.dmsTxtPCode.Name = "dmsTxtPCode"
        Me.dmsTxtPCode.Size = New System.Drawing.Size(70, 16)
        Me.dmsTxtPCode.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label5.Appearance.Options.UseFont = True
        Me.Label5.Appearance.Options.UseForeColor = False
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(120, 312)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "(Starts With)"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'Label1
        '
        Me.Label1.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Appearance.Options.UseForeColor = False
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(32, 312)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Post Code Filter"
        Me.Label1.TextAlign = "MiddleRight"
        '
        'chkIgnoreDeleted
        '
        Me.chkIgnoreDeleted.Amc = 0
        Me.chkIgnoreDeleted.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkIgnoreDeleted.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.chkIgnoreDeleted.enabled = True
        Me.chkIgnoreDeleted.FlatStyle = "Flat"
        Me.chkIgnoreDeleted.Location = New System.Drawing.Point(554, 304)
        Me.chkIgnoreDeleted.Name = "chkIgnoreDeleted"
        Me.chkIgnoreDeleted.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.chkIgnoreDeleted.Properties.Appearance.Options.UseForeColor = False
        Me.chkIgnoreDeleted.Properties.Caption = "Ignore deleted records"
        Me.chkIgnoreDeleted.RecordName = Nothing
        Me.chkIgnoreDeleted.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkIgnoreDeleted.Size = New System.Drawing.Size(136, 19)
        Me.chkIgnoreDeleted.Svmc = 0
        Me.chkIgnoreDeleted.TabIndex = 5
        Me.chkIgnoreDeleted.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIgnoreDeleted.TextImageRelation = Nothing
        Me.chkIgnoreDeleted.UseVisualStyleBackColor = False
        Me.chkIgnoreDeleted.Vmc = 0
        '
        'rbVehicle
        '
        Me.rbVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbVehicle.ForeColor = System.Drawing.Color.DarkBlue
        Me.rbVehicle.Location = New System.Drawing.Point(200, 48)
        Me.rbVehicle.Name = "rbVehicle"
        Me.rbVehicle.Size = New System.Drawing.Size(104, 16)
        Me.rbVehicle.TabIndex = 3
        Me.rbVehicle.Text = "Vehicle Data"
        '
        'rbCustomer
        '
        Me.rbCustomer.Checked = True
        Me.rbCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCustomer.ForeColor = System.Drawing.Color.DarkBlue
        Me.rbCustomer.Location = New System.Drawing.Point(40, 48)
        Me.rbCustomer.Name = "rbCustomer"
        Me.rbCustomer.Size = New System.Drawing.Size(104, 16)
        Me.rbCustomer.TabIndex = 2
        Me.rbCustomer.TabStop = True
        Me.rbCustomer.Text = "Customer Data"
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.Appearance.Options.UseForeColor = False
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Options:"
        Me.Label2.TextAlign = "MiddleRight"
        '
        'tabExport
        '
        Me.tabExport.Controls.Add(Me.GroupBox1)
        Me.tabExport.Name = "tabExport"
        Me.tabExport.Size = New System.Drawing.Size(874, 372)
        Me.tabExport.Text = "Export Extract"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.btnExport)
        Me.GroupBox1.Controls.Add(Me.lvwExtracts)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(866, 360)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Experian Datasets Currently On File"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.DefaultButton = False
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(746, 328)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(112, 23)
        Me.btnExport.TabIndex = 1
        Me.btnExport.Text = "Export Selected File"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'lvwExtracts
        '
        Me.lvwExtracts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwExtracts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvwExtracts.ForeColor = System.Drawing.Color.DarkBlue
        Me.lvwExtracts.FullRowSelect = True
        Me.lvwExtracts.GridLines = True
        Me.lvwExtracts.Location = New System.Drawing.Point(8, 24)
        Me.lvwExtracts.MultiSelect = False
        Me.lvwExtracts.Name = "lvwExtracts"
        Me.lvwExtracts.Size = New System.Drawing.Size(850, 296)
        Me.lvwExtracts.SmallImageList = Me.ImageList1
        Me.lvwExtracts.StateImageList = Me.imgListTableImages
        Me.lvwExtracts.TabIndex = 0
        Me.lvwExtracts.UseCompatibleStateImageBehavior = False
        Me.lvwExtracts.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Type"
        Me.ColumnHeader1.Width = 105
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ID"
        Me.ColumnHeader2.Width = 284
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Extract Date"
        Me.ColumnHeader3.Width = 101
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Export Date"
        Me.ColumnHeader4.Width = 105
        '
        'tabImport
        '
        Me.tabImport.Controls.Add(Me.DmsLookup1)
        Me.tabImport.Controls.Add(Me.btnImport)
        Me.tabImport.Name = "tabImport"
        Me.tabImport.Size = New System.Drawing.Size(874, 372)
        Me.tabImport.Text = "Import Results"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = "Customer"
        Me.DmsLookup1.Description = New String() {"Customer", "Vehicles"}
        Me.DmsLookup1.DmsRecordName = "Import"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(24, 32)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(456, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 1
        Me.DmsLookup1.Value = New String() {"Customer", "Vehicle"}
        Me.DmsLookup1.Vmc = 0
        '
        'btnImport
        '
        Me.btnImport.DefaultButton = False
        Me.btnImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImport.Location = New System.Drawing.Point(648, 24)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(200, 64)
        Me.btnImport.TabIndex = 0
        Me.btnImport.Text = "Import "
        Me.btnImport.UseVisualStyleBackColor = False
        '
        'frmNewManageExperian
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(896, 529)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.pgb)
        Me.Controls.Add(Me.reportHidden)
        Me.Controls.Add(Me.chkIgnoreExported)
        Me.Controls.Add(Me.chkSelectAll)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNewManageExperian"
        Me.Text = "Manage Experian Extracts (Customer/Vehicle)"
        Me.Controls.SetChildIndex(Me.chkSelectAll, 0)
        Me.Controls.SetChildIndex(Me.chkIgnoreExported, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.reportHidden, 0)
        Me.Controls.SetChildIndex(Me.pgb, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.chkIgnoreExported.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSelectAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabCreate.ResumeLayout(False)
        Me.gpNew.ResumeLayout(False)
        Me.gpNew.PerformLayout()
        Me.pnlPostCodeOuter.ResumeLayout(False)
        Me.pnlPostCodeInner.ResumeLayout(False)
        Me.pnlPostCodeInner.PerformLayout()
        CType(Me.chkIgnoreDeleted.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabExport.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.tabImport.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
