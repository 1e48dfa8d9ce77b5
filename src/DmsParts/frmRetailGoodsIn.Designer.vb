Partial Class frmRetailGoodsIn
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

    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents txtPartNo As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents btnAddLine As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents btnFinished As DorleVo.DmsButton
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents txtDeliveryNote As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents txtSurcharge As DorleVo.DmsTextBox
    Friend WithEvents lblSurcharge As DorleVo.DmsLabel
    Friend WithEvents btnSupercede As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSelectOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TXTcOST As DorleVo.DmsTextBox
    Friend WithEvents lblFranchise As DorleVo.DmsLabel
    Friend WithEvents txtSupplier As DorleVo.DmsAccountList
    Friend WithEvents txtBinLocation As DorleVo.DmsTextBox
    Friend WithEvents lblBinLocation As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabOrdered As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDelivered As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnAddLineToDelivered As DorleVo.DmsButton
    Friend WithEvents rptDelivered As DorleVo.DmsReport
    Friend WithEvents btnDeleteLine As DorleVo.DmsButton
    Friend WithEvents btnAddAllOrdered As DorleVo.DmsButton
    Friend WithEvents btnAddUpdate As DorleVo.DmsButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRetailGoodsIn))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.txtDeliveryNote = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.txtSupplier = New DorleVo.DmsAccountList()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.btnSearch = New DorleVo.DmsButton()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.btnSupercede = New DorleVo.DmsButton()
        Me.txtSurcharge = New DorleVo.DmsTextBox()
        Me.lblSurcharge = New DorleVo.DmsLabel()
        Me.btnUpdate = New DorleVo.DmsButton()
        Me.btnFinished = New DorleVo.DmsButton()
        Me.btnAddLine = New DorleVo.DmsButton()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.txtBinLocation = New DorleVo.DmsTextBox()
        Me.TXTcOST = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.txtPartNo = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.lblFranchise = New DorleVo.DmsLabel()
        Me.lblBinLocation = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnSelectOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabDelivered = New DevExpress.XtraTab.XtraTabPage()
        Me.btnDeleteLine = New DorleVo.DmsButton()
        Me.rptDelivered = New DorleVo.DmsReport()
        Me.tabOrdered = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddAllOrdered = New DorleVo.DmsButton()
        Me.btnAddUpdate = New DorleVo.DmsButton()
        Me.btnAddLineToDelivered = New DorleVo.DmsButton()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabDelivered.SuspendLayout()
        Me.tabOrdered.SuspendLayout()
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox2)
        Me.GroupBox1.Controls.Add(Me.DmsLookup1)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.txtDeliveryNote)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.txtSupplier)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 110)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(1332, 141)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Invoice / Delivery Note Details"
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 1
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(454, 110)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Print Goods In Note"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "Print"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(248, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 12
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 6
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = New String() {"Stock Order Rate", "VOR Rate", "Local Order Rate"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "GoodsNote"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(560, 80)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 11
        Me.DmsLookup1.Value = New String() {"1", "2", "3"}
        Me.DmsLookup1.Vmc = 0
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(456, 84)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Price Level"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(560, 32)
        Me.DmsTextBox4.MultiLine = True
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "GoodsNote"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(264, 42)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 9
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.upper
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(455, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Notes"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(120, 111)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "GoodsNote"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 7
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.datevalue
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'txtDeliveryNote
        '
        Me.txtDeliveryNote.AIPrompt = ""
        Me.txtDeliveryNote.Amc = 3
        Me.txtDeliveryNote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeliveryNote.Appearance.Options.UseFont = True
        Me.txtDeliveryNote.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDeliveryNote.DmsDataControl = Nothing
        Me.txtDeliveryNote.HintText = ""
        Me.txtDeliveryNote.IsModified = False
        Me.txtDeliveryNote.IsSage = False
        Me.txtDeliveryNote.Location = New System.Drawing.Point(120, 84)
        Me.txtDeliveryNote.MultiLine = False
        Me.txtDeliveryNote.MultiLineSeperator = "ü"
        Me.txtDeliveryNote.Name = "txtDeliveryNote"
        Me.txtDeliveryNote.Password = False
        Me.txtDeliveryNote.ReadOnly = False
        Me.txtDeliveryNote.RecordName = "GoodsNote"
        Me.txtDeliveryNote.SelectionStart = CType(0, Object)
        Me.txtDeliveryNote.Size = New System.Drawing.Size(176, 24)
        Me.txtDeliveryNote.Svmc = 0
        Me.txtDeliveryNote.TabIndex = 6
        Me.txtDeliveryNote.Type = DorleVo.DmsTextBox.DataType.upper
        Me.txtDeliveryNote.Vmc = 0
        Me.txtDeliveryNote.WordWrap = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 58)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "GoodsNote"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 5
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.upper
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'txtSupplier
        '
        Me.txtSupplier.AllCompanies = False
        Me.txtSupplier.Amc = 1
        Me.txtSupplier.DepartmentUsage = "ALL"
        Me.txtSupplier.DmsDataControl = Nothing
        Me.txtSupplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSupplier.Location = New System.Drawing.Point(120, 32)
        Me.txtSupplier.MinimumSize = New System.Drawing.Size(228, 0)
        Me.txtSupplier.Name = "txtSupplier"
        Me.txtSupplier.RecordName = "GoodsNote"
        Me.txtSupplier.Size = New System.Drawing.Size(288, 24)
        Me.txtSupplier.Svmc = 0
        Me.txtSupplier.TabIndex = 4
        Me.txtSupplier.Type = DorleVo.DmsAccountList.AccountType.Supplier
        Me.txtSupplier.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 111)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Date"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Delivery Note No"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Invoice No"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Supplier"
        Me.Label1.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox2.Controls.Add(Me.DmsLabel3)
        Me.GroupBox2.Controls.Add(Me.btnSearch)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox2.Controls.Add(Me.btnSupercede)
        Me.GroupBox2.Controls.Add(Me.txtSurcharge)
        Me.GroupBox2.Controls.Add(Me.lblSurcharge)
        Me.GroupBox2.Controls.Add(Me.btnUpdate)
        Me.GroupBox2.Controls.Add(Me.btnFinished)
        Me.GroupBox2.Controls.Add(Me.btnAddLine)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox12)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox11)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox2.Controls.Add(Me.txtBinLocation)
        Me.GroupBox2.Controls.Add(Me.TXTcOST)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox2.Controls.Add(Me.txtPartNo)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.lblFranchise)
        Me.GroupBox2.Controls.Add(Me.lblBinLocation)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 263)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(1332, 177)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.Text = "Add Part"
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 4
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(336, 114)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Part"
        Me.DmsTextBox8.SelectionStart = CType(0, Object)
        Me.DmsTextBox8.Size = New System.Drawing.Size(119, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 29
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.upper
        Me.DmsTextBox8.Vmc = 2
        Me.DmsTextBox8.WordWrap = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(254, 120)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(66, 13)
        Me.DmsLabel3.TabIndex = 28
        Me.DmsLabel3.Text = "Bin Location 2"
        Me.DmsLabel3.TextAlign = "MiddleLeft"
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSearch.Appearance.Options.UseBackColor = True
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.Appearance.Options.UseForeColor = True
        Me.btnSearch.DefaultButton = False
        Me.btnSearch.DmsDataControl = Nothing
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Location = New System.Drawing.Point(344, 32)
        Me.btnSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 23
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 84
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(21, 147)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Bar Code Print?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "PartsDetail"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(120, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 22
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'btnSupercede
        '
        Me.btnSupercede.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSupercede.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSupercede.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSupercede.Appearance.Options.UseBackColor = True
        Me.btnSupercede.Appearance.Options.UseFont = True
        Me.btnSupercede.Appearance.Options.UseForeColor = True
        Me.btnSupercede.DefaultButton = False
        Me.btnSupercede.DmsDataControl = Nothing
        Me.btnSupercede.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSupercede.Location = New System.Drawing.Point(472, 142)
        Me.btnSupercede.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSupercede.Name = "btnSupercede"
        Me.btnSupercede.Size = New System.Drawing.Size(75, 23)
        Me.btnSupercede.TabIndex = 21
        Me.btnSupercede.Text = "Supercede"
        Me.btnSupercede.UseVisualStyleBackColor = False
        '
        'txtSurcharge
        '
        Me.txtSurcharge.AIPrompt = ""
        Me.txtSurcharge.Amc = 6
        Me.txtSurcharge.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurcharge.Appearance.Options.UseFont = True
        Me.txtSurcharge.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSurcharge.DmsDataControl = Nothing
        Me.txtSurcharge.Enabled = False
        Me.txtSurcharge.HintText = ""
        Me.txtSurcharge.IsModified = False
        Me.txtSurcharge.IsSage = False
        Me.txtSurcharge.Location = New System.Drawing.Point(336, 84)
        Me.txtSurcharge.MultiLine = False
        Me.txtSurcharge.MultiLineSeperator = "ü"
        Me.txtSurcharge.Name = "txtSurcharge"
        Me.txtSurcharge.Password = False
        Me.txtSurcharge.ReadOnly = False
        Me.txtSurcharge.RecordName = "Part"
        Me.txtSurcharge.SelectionStart = CType(0, Object)
        Me.txtSurcharge.Size = New System.Drawing.Size(96, 24)
        Me.txtSurcharge.Svmc = 0
        Me.txtSurcharge.TabIndex = 20
        Me.txtSurcharge.Type = DorleVo.DmsTextBox.DataType.realnumber
        Me.txtSurcharge.Visible = False
        Me.txtSurcharge.Vmc = 0
        Me.txtSurcharge.WordWrap = False
        '
        'lblSurcharge
        '
        Me.lblSurcharge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSurcharge.ImageAlign = Nothing
        Me.lblSurcharge.Location = New System.Drawing.Point(254, 90)
        Me.lblSurcharge.Name = "lblSurcharge"
        Me.lblSurcharge.Size = New System.Drawing.Size(79, 13)
        Me.lblSurcharge.TabIndex = 19
        Me.lblSurcharge.Text = "Surcharge Retail"
        Me.lblSurcharge.TextAlign = Nothing
        Me.lblSurcharge.Visible = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdate.Appearance.Options.UseBackColor = True
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.DefaultButton = False
        Me.btnUpdate.DmsDataControl = Nothing
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(693, 85)
        Me.btnUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 18
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnFinished
        '
        Me.btnFinished.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFinished.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnFinished.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinished.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnFinished.Appearance.Options.UseBackColor = True
        Me.btnFinished.Appearance.Options.UseBorderColor = True
        Me.btnFinished.Appearance.Options.UseFont = True
        Me.btnFinished.Appearance.Options.UseForeColor = True
        Me.btnFinished.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnFinished.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnFinished.AppearanceHovered.Options.UseBackColor = True
        Me.btnFinished.AppearanceHovered.Options.UseForeColor = True
        Me.btnFinished.DefaultButton = True
        Me.btnFinished.DmsDataControl = Nothing
        Me.btnFinished.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFinished.Location = New System.Drawing.Point(680, 142)
        Me.btnFinished.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnFinished.Name = "btnFinished"
        Me.btnFinished.Size = New System.Drawing.Size(75, 23)
        Me.btnFinished.TabIndex = 17
        Me.btnFinished.Text = "Complete"
        Me.btnFinished.UseVisualStyleBackColor = False
        '
        'btnAddLine
        '
        Me.btnAddLine.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddLine.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddLine.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddLine.Appearance.Options.UseBackColor = True
        Me.btnAddLine.Appearance.Options.UseFont = True
        Me.btnAddLine.Appearance.Options.UseForeColor = True
        Me.btnAddLine.DefaultButton = False
        Me.btnAddLine.DmsDataControl = Nothing
        Me.btnAddLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddLine.Location = New System.Drawing.Point(576, 142)
        Me.btnAddLine.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddLine.Name = "btnAddLine"
        Me.btnAddLine.Size = New System.Drawing.Size(75, 23)
        Me.btnAddLine.TabIndex = 16
        Me.btnAddLine.Text = "Add"
        Me.btnAddLine.UseVisualStyleBackColor = False
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 8
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(568, 111)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "PartsDetail"
        Me.DmsTextBox12.SelectionStart = CType(0, Object)
        Me.DmsTextBox12.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 15
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.upper
        Me.DmsTextBox12.Vmc = 0
        Me.DmsTextBox12.WordWrap = False
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 6
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.Enabled = False
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(568, 85)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "PartsDetail"
        Me.DmsTextBox11.SelectionStart = CType(0, Object)
        Me.DmsTextBox11.Size = New System.Drawing.Size(109, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 14
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.realnumber
        Me.DmsTextBox11.Vmc = 0
        Me.DmsTextBox11.WordWrap = False
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 5
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.Enabled = False
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(568, 59)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "PartsDetail"
        Me.DmsTextBox10.SelectionStart = CType(0, Object)
        Me.DmsTextBox10.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 13
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.upper
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 3
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(568, 33)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "PartsDetail"
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 12
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.upper
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'txtBinLocation
        '
        Me.txtBinLocation.AIPrompt = ""
        Me.txtBinLocation.Amc = 4
        Me.txtBinLocation.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBinLocation.Appearance.Options.UseFont = True
        Me.txtBinLocation.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtBinLocation.DmsDataControl = Nothing
        Me.txtBinLocation.HintText = ""
        Me.txtBinLocation.IsModified = False
        Me.txtBinLocation.IsSage = False
        Me.txtBinLocation.Location = New System.Drawing.Point(120, 110)
        Me.txtBinLocation.MultiLine = False
        Me.txtBinLocation.MultiLineSeperator = "ü"
        Me.txtBinLocation.Name = "txtBinLocation"
        Me.txtBinLocation.Password = False
        Me.txtBinLocation.ReadOnly = False
        Me.txtBinLocation.RecordName = "Part"
        Me.txtBinLocation.SelectionStart = CType(0, Object)
        Me.txtBinLocation.Size = New System.Drawing.Size(128, 24)
        Me.txtBinLocation.Svmc = 0
        Me.txtBinLocation.TabIndex = 11
        Me.txtBinLocation.Type = DorleVo.DmsTextBox.DataType.upper
        Me.txtBinLocation.Vmc = 1
        Me.txtBinLocation.WordWrap = False
        '
        'TXTcOST
        '
        Me.TXTcOST.AIPrompt = ""
        Me.TXTcOST.Amc = 3
        Me.TXTcOST.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTcOST.Appearance.Options.UseFont = True
        Me.TXTcOST.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TXTcOST.DmsDataControl = Nothing
        Me.TXTcOST.HintText = ""
        Me.TXTcOST.IsModified = False
        Me.TXTcOST.IsSage = False
        Me.TXTcOST.Location = New System.Drawing.Point(120, 84)
        Me.TXTcOST.MultiLine = False
        Me.TXTcOST.MultiLineSeperator = "ü"
        Me.TXTcOST.Name = "TXTcOST"
        Me.TXTcOST.Password = False
        Me.TXTcOST.ReadOnly = False
        Me.TXTcOST.RecordName = "Part"
        Me.TXTcOST.SelectionStart = CType(0, Object)
        Me.TXTcOST.Size = New System.Drawing.Size(96, 24)
        Me.TXTcOST.Svmc = 0
        Me.TXTcOST.TabIndex = 10
        Me.TXTcOST.Type = DorleVo.DmsTextBox.DataType.realnumber
        Me.TXTcOST.Vmc = 0
        Me.TXTcOST.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 5
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(120, 58)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Part"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 9
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.integer
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'txtPartNo
        '
        Me.txtPartNo.AIPrompt = ""
        Me.txtPartNo.Amc = 1
        Me.txtPartNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartNo.Appearance.Options.UseFont = True
        Me.txtPartNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPartNo.DmsDataControl = Nothing
        Me.txtPartNo.HintText = ""
        Me.txtPartNo.IsModified = False
        Me.txtPartNo.IsSage = False
        Me.txtPartNo.Location = New System.Drawing.Point(120, 32)
        Me.txtPartNo.MultiLine = False
        Me.txtPartNo.MultiLineSeperator = "ü"
        Me.txtPartNo.Name = "txtPartNo"
        Me.txtPartNo.Password = False
        Me.txtPartNo.ReadOnly = False
        Me.txtPartNo.RecordName = "Part"
        Me.txtPartNo.SelectionStart = CType(0, Object)
        Me.txtPartNo.Size = New System.Drawing.Size(200, 24)
        Me.txtPartNo.Svmc = 0
        Me.txtPartNo.TabIndex = 8
        Me.txtPartNo.Type = DorleVo.DmsTextBox.DataType.upper
        Me.txtPartNo.Vmc = 0
        Me.txtPartNo.WordWrap = False
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(464, 111)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(69, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Discount Code"
        Me.Label13.TextAlign = Nothing
        '
        'lblFranchise
        '
        Me.lblFranchise.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFranchise.ImageAlign = Nothing
        Me.lblFranchise.Location = New System.Drawing.Point(464, 59)
        Me.lblFranchise.Name = "lblFranchise"
        Me.lblFranchise.Size = New System.Drawing.Size(46, 13)
        Me.lblFranchise.TabIndex = 6
        Me.lblFranchise.Text = "Franchise"
        Me.lblFranchise.TextAlign = Nothing
        '
        'lblBinLocation
        '
        Me.lblBinLocation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBinLocation.ImageAlign = Nothing
        Me.lblBinLocation.Location = New System.Drawing.Point(24, 118)
        Me.lblBinLocation.Name = "lblBinLocation"
        Me.lblBinLocation.Size = New System.Drawing.Size(57, 13)
        Me.lblBinLocation.TabIndex = 5
        Me.lblBinLocation.Text = "Bin Location"
        Me.lblBinLocation.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(464, 85)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Retail"
        Me.Label10.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(464, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Description"
        Me.Label11.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(24, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Cost"
        Me.Label8.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(24, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Qty"
        Me.Label7.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(24, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Part No"
        Me.Label6.TextAlign = Nothing
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = False
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = True
        Me.DmsReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CacheResults = False
        Me.DmsReport1.CaptionHeight = 17
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        Me.DmsReport1.DisableDefaultRightClick = False
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = Nothing
        Me.DmsReport1.DmsDataControl = ClsDmsData1
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = True
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowAllByDefault
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(9, 9)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(1224, 167)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 3
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = True
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Appearance.Options.UseFont = True
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(950, 678)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 16)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Total Cost"
        Me.Label15.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(1030, 674)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Totals"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 5
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.realnumber
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 3
        Me.DmsTextBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(1246, 674)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Totals"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 7
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.realnumber
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Appearance.Options.UseFont = True
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(1130, 678)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(103, 16)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Total Surcharge"
        Me.Label16.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 1
        Me.DmsTextBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.Enabled = False
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(822, 674)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "Totals"
        Me.DmsTextBox13.SelectionStart = CType(0, Object)
        Me.DmsTextBox13.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 9
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.realnumber
        Me.DmsTextBox13.Vmc = 0
        Me.DmsTextBox13.WordWrap = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Appearance.Options.UseFont = True
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(734, 678)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(73, 16)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Total Retail"
        Me.Label17.TextAlign = Nothing
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnSelectOrder, Me.btnClose})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 3
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 114)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnSelectOrder
        '
        Me.btnSelectOrder.Caption = "Select Order"
        Me.btnSelectOrder.CausesValidation = True
        Me.btnSelectOrder.Id = 0
        Me.btnSelectOrder.ImageOptions.Image = CType(resources.GetObject("btnSelectOrder.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSelectOrder.ImageOptions.LargeImage = CType(resources.GetObject("btnSelectOrder.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSelectOrder.ImageOptions.LargeImageIndex = 22
        Me.btnSelectOrder.Name = "btnSelectOrder"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 1
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSelectOrder)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl1.Location = New System.Drawing.Point(6, 451)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabDelivered
        Me.TabControl1.Size = New System.Drawing.Size(1332, 211)
        Me.TabControl1.TabIndex = 10
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDelivered, Me.tabOrdered})
        '
        'tabDelivered
        '
        Me.tabDelivered.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabDelivered.Appearance.PageClient.Options.UseBackColor = True
        Me.tabDelivered.Controls.Add(Me.btnDeleteLine)
        Me.tabDelivered.Controls.Add(Me.rptDelivered)
        Me.tabDelivered.Name = "tabDelivered"
        Me.tabDelivered.Size = New System.Drawing.Size(1328, 183)
        Me.tabDelivered.Text = "Delivered"
        '
        'btnDeleteLine
        '
        Me.btnDeleteLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteLine.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteLine.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteLine.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteLine.Appearance.Options.UseBackColor = True
        Me.btnDeleteLine.Appearance.Options.UseFont = True
        Me.btnDeleteLine.Appearance.Options.UseForeColor = True
        Me.btnDeleteLine.DefaultButton = False
        Me.btnDeleteLine.DmsDataControl = Nothing
        Me.btnDeleteLine.Enabled = False
        Me.btnDeleteLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteLine.Location = New System.Drawing.Point(1241, 16)
        Me.btnDeleteLine.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDeleteLine.Name = "btnDeleteLine"
        Me.btnDeleteLine.Size = New System.Drawing.Size(79, 23)
        Me.btnDeleteLine.TabIndex = 17
        Me.btnDeleteLine.Text = "Delete"
        Me.btnDeleteLine.UseVisualStyleBackColor = False
        '
        'rptDelivered
        '
        Me.rptDelivered.AllowColumnMove = False
        Me.rptDelivered.AllowSort = True
        Me.rptDelivered.AllowUpdate = False
        Me.rptDelivered.AllowUpdateOnBlur = False
        Me.rptDelivered.AlternatingRows = True
        Me.rptDelivered.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptDelivered.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptDelivered.Appearance.Options.UseFont = True
        Me.rptDelivered.AutoFilter = True
        Me.rptDelivered.CacheResults = False
        Me.rptDelivered.CaptionHeight = 17
        Me.rptDelivered.CollapseColor = System.Drawing.Color.Black
        Me.rptDelivered.ComboBoxSource = Nothing
        Me.rptDelivered.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptDelivered.DataMember = ""
        Me.rptDelivered.DataSource = Nothing
        Me.rptDelivered.DataView = Nothing
        Me.rptDelivered.DisableDefaultRightClick = False
        ClsDmsData2.NoEvents = False
        ClsDmsData2.OperatingSilent = False
        ClsDmsData2.SessionId = Nothing
        Me.rptDelivered.DmsDataControl = ClsDmsData2
        Me.rptDelivered.ExpandColor = System.Drawing.Color.Black
        Me.rptDelivered.ExportInProgress = False
        Me.rptDelivered.FetchRowStyles = True
        Me.rptDelivered.FilterBar = False
        Me.rptDelivered.GroupBar = False
        Me.rptDelivered.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptDelivered.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowAllByDefault
        Me.rptDelivered.Heading = "Report"
        Me.rptDelivered.Location = New System.Drawing.Point(9, 9)
        Me.rptDelivered.LookupDataSource = Nothing
        Me.rptDelivered.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptDelivered.MarqueeStyle = Nothing
        Me.rptDelivered.MultiSelect = False
        Me.rptDelivered.Name = "rptDelivered"
        Me.rptDelivered.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptDelivered.ScrollTrack = False
        Me.rptDelivered.ShowSelectedCell = True
        Me.rptDelivered.Size = New System.Drawing.Size(1226, 167)
        Me.rptDelivered.SourceDataView = Nothing
        Me.rptDelivered.TabIndex = 4
        Me.rptDelivered.ToolTipController = Nothing
        Me.rptDelivered.WrapCellPointer = True
        '
        'tabOrdered
        '
        Me.tabOrdered.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tabOrdered.Appearance.PageClient.Options.UseBackColor = True
        Me.tabOrdered.Controls.Add(Me.btnAddAllOrdered)
        Me.tabOrdered.Controls.Add(Me.btnAddUpdate)
        Me.tabOrdered.Controls.Add(Me.btnAddLineToDelivered)
        Me.tabOrdered.Controls.Add(Me.DmsReport1)
        Me.tabOrdered.Name = "tabOrdered"
        Me.tabOrdered.Size = New System.Drawing.Size(1326, 183)
        Me.tabOrdered.Text = "Ordered"
        '
        'btnAddAllOrdered
        '
        Me.btnAddAllOrdered.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddAllOrdered.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddAllOrdered.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAllOrdered.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddAllOrdered.Appearance.Options.UseBackColor = True
        Me.btnAddAllOrdered.Appearance.Options.UseFont = True
        Me.btnAddAllOrdered.Appearance.Options.UseForeColor = True
        Me.btnAddAllOrdered.DefaultButton = False
        Me.btnAddAllOrdered.DmsDataControl = Nothing
        Me.btnAddAllOrdered.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddAllOrdered.Location = New System.Drawing.Point(1239, 96)
        Me.btnAddAllOrdered.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddAllOrdered.Name = "btnAddAllOrdered"
        Me.btnAddAllOrdered.Size = New System.Drawing.Size(79, 23)
        Me.btnAddAllOrdered.TabIndex = 6
        Me.btnAddAllOrdered.Text = "Add All"
        Me.btnAddAllOrdered.UseVisualStyleBackColor = False
        '
        'btnAddUpdate
        '
        Me.btnAddUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddUpdate.Appearance.Options.UseBackColor = True
        Me.btnAddUpdate.Appearance.Options.UseFont = True
        Me.btnAddUpdate.Appearance.Options.UseForeColor = True
        Me.btnAddUpdate.DefaultButton = False
        Me.btnAddUpdate.DmsDataControl = Nothing
        Me.btnAddUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddUpdate.Location = New System.Drawing.Point(1239, 64)
        Me.btnAddUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddUpdate.Name = "btnAddUpdate"
        Me.btnAddUpdate.Size = New System.Drawing.Size(79, 23)
        Me.btnAddUpdate.TabIndex = 5
        Me.btnAddUpdate.Text = "Add/Update"
        Me.btnAddUpdate.UseVisualStyleBackColor = False
        '
        'btnAddLineToDelivered
        '
        Me.btnAddLineToDelivered.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddLineToDelivered.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddLineToDelivered.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddLineToDelivered.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddLineToDelivered.Appearance.Options.UseBackColor = True
        Me.btnAddLineToDelivered.Appearance.Options.UseFont = True
        Me.btnAddLineToDelivered.Appearance.Options.UseForeColor = True
        Me.btnAddLineToDelivered.DefaultButton = False
        Me.btnAddLineToDelivered.DmsDataControl = Nothing
        Me.btnAddLineToDelivered.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddLineToDelivered.Location = New System.Drawing.Point(1239, 32)
        Me.btnAddLineToDelivered.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddLineToDelivered.Name = "btnAddLineToDelivered"
        Me.btnAddLineToDelivered.Size = New System.Drawing.Size(79, 23)
        Me.btnAddLineToDelivered.TabIndex = 4
        Me.btnAddLineToDelivered.Text = "Add Line"
        Me.btnAddLineToDelivered.UseVisualStyleBackColor = False
        '
        'frmRetailGoodsIn
        '
        Me.AcceptButton = Me.btnFinished
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.DmsTextBox13)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.GroupBox2)
        Me.IconOptions.Icon = CType(resources.GetObject("frmRetailGoodsIn.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmRetailGoodsIn.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmRetailGoodsIn"
        Me.Text = "Retail Goods In [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.Label17, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox13, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabDelivered.ResumeLayout(False)
        Me.tabOrdered.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel

End Class
