<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMapCutol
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
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.btnLoad = New DorleVo.DmsButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lstDepartment = New DorleVo.DmsLookup()
        Me.cbCategory = New DorleVo.DmsCheckBox()
        Me.cbStats = New DorleVo.DmsCheckBox()
        Me.cbModel = New DorleVo.DmsCheckBox()
        Me.cbJobType = New DorleVo.DmsCheckBox()
        Me.cbFran = New DorleVo.DmsCheckBox()
        Me.cbMake = New DorleVo.DmsCheckBox()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DmsItemList1 = New DorleVo.DmsItemList()
        Me.tabFranchise = New DevExpress.XtraTab.XtraTabPage()
        Me.tblFranchise = New DorleVo.DmsTable()
        Me.tabSalesCat = New DevExpress.XtraTab.XtraTabPage()
        Me.tblSalesCat = New DorleVo.DmsTable()
        Me.tabPartsCat = New DevExpress.XtraTab.XtraTabPage()
        Me.tblPartsCat = New DorleVo.DmsTable()
        Me.tabServiceCat = New DevExpress.XtraTab.XtraTabPage()
        Me.tblServiceCat = New DorleVo.DmsTable()
        Me.tabVehicle = New DevExpress.XtraTab.XtraTabPage()
        Me.tblModel = New DorleVo.DmsTable()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.tblMake = New DorleVo.DmsTable()
        Me.tabJobType = New DevExpress.XtraTab.XtraTabPage()
        Me.tblJobType = New DorleVo.DmsTable()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.cbCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbStats.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbJobType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbFran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMake.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabFranchise.SuspendLayout()
        Me.tabSalesCat.SuspendLayout()
        Me.tabPartsCat.SuspendLayout()
        Me.tabServiceCat.SuspendLayout()
        Me.tabVehicle.SuspendLayout()
        Me.tabJobType.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 437)
        Me.StatusBar1.Size = New System.Drawing.Size(884, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(866, 442)
        Me.TabControl1.TabIndex = 4
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.tabFranchise, Me.tabSalesCat, Me.tabPartsCat, Me.tabServiceCat, Me.tabVehicle, Me.tabJobType})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.DmsButton1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.DmsItemList1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(860, 414)
        Me.TabPage1.Text = "Nominal Code"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnLoad)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lstDepartment)
        Me.GroupBox1.Controls.Add(Me.cbCategory)
        Me.GroupBox1.Controls.Add(Me.cbStats)
        Me.GroupBox1.Controls.Add(Me.cbModel)
        Me.GroupBox1.Controls.Add(Me.cbJobType)
        Me.GroupBox1.Controls.Add(Me.cbFran)
        Me.GroupBox1.Controls.Add(Me.cbMake)
        Me.GroupBox1.Controls.Add(Me.DmsButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(448, 240)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.Text = "Nominal Summary Level for TB && Management Accounts"
        '
        'btnLoad
        '
        Me.btnLoad.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.Appearance.Options.UseFont = True
        Me.btnLoad.DefaultButton = False
        Me.btnLoad.Enabled = False
        Me.btnLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoad.Location = New System.Drawing.Point(360, 32)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnLoad.TabIndex = 4
        Me.btnLoad.Text = "&Load"
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(24, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Department"
        '
        'lstDepartment
        '
        Me.lstDepartment.AllowCreate = False
        Me.lstDepartment.Amc = 1
        Me.lstDepartment.DefaultValue = Nothing
        Me.lstDepartment.Description = New String() {"Default", "CONTROL", "PARTS", "PARTS TO DEALS", "PARTS INTERNAL  SALES", "SERVICE", "SERVICE TO DEALS", "SERVICE INTERNAL", "SALES-NEW", "SALES-USED", "SALES-DEMOS", "SALES-COMP OWNED", "SALES-HIRE FLEET", "SALES-LEASE FLEET", "SALES-CONSIGNMENTS", "SALES-LOAN FLEET", "SALES-GENERAL", "HEAD OFFICE", "ESTABLISHMENT"}
        Me.lstDepartment.DmsRecordName = "DeptLookup"
        Me.lstDepartment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDepartment.IsCompany = False
        Me.lstDepartment.Location = New System.Drawing.Point(176, 32)
        Me.lstDepartment.LookupAmc = "0"
        Me.lstDepartment.LookupFileName = "PROFILE.TABLES"
        Me.lstDepartment.LookupItemName = Nothing
        Me.lstDepartment.Name = "lstDepartment"
        Me.lstDepartment.Size = New System.Drawing.Size(176, 24)
        Me.lstDepartment.Svmc = 0
        Me.lstDepartment.TabIndex = 3
        Me.lstDepartment.Value = New String() {"0", "10", "11", "12", "20", "21", "22", "30", "31", "32", "33", "34", "35", "36", "37", "39", "60", "80", "90"}
        Me.lstDepartment.Vmc = 0
        '
        'cbCategory
        '
        Me.cbCategory.Amc = 0
        Me.cbCategory.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbCategory.Enabled = False
        Me.cbCategory.FlatStyle = Nothing
        Me.cbCategory.Location = New System.Drawing.Point(24, 104)
        Me.cbCategory.Name = "cbCategory"
        Me.cbCategory.Properties.Appearance.Options.UseTextOptions = True
        Me.cbCategory.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbCategory.Properties.Caption = "Customer Category"
        Me.cbCategory.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbCategory.RecordName = Nothing
        Me.cbCategory.Size = New System.Drawing.Size(168, 19)
        Me.cbCategory.Svmc = 0
        Me.cbCategory.TabIndex = 6
        Me.cbCategory.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbCategory.TextImageRelation = Nothing
        Me.cbCategory.UseVisualStyleBackColor = False
        Me.cbCategory.Vmc = 0
        '
        'cbStats
        '
        Me.cbStats.Amc = 0
        Me.cbStats.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbStats.Enabled = False
        Me.cbStats.FlatStyle = Nothing
        Me.cbStats.Location = New System.Drawing.Point(24, 200)
        Me.cbStats.Name = "cbStats"
        Me.cbStats.Properties.Appearance.Options.UseTextOptions = True
        Me.cbStats.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbStats.Properties.Caption = "Statistics"
        Me.cbStats.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbStats.RecordName = Nothing
        Me.cbStats.Size = New System.Drawing.Size(168, 19)
        Me.cbStats.Svmc = 0
        Me.cbStats.TabIndex = 10
        Me.cbStats.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbStats.TextImageRelation = Nothing
        Me.cbStats.UseVisualStyleBackColor = False
        Me.cbStats.Vmc = 0
        '
        'cbModel
        '
        Me.cbModel.Amc = 0
        Me.cbModel.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbModel.Enabled = False
        Me.cbModel.FlatStyle = Nothing
        Me.cbModel.Location = New System.Drawing.Point(24, 152)
        Me.cbModel.Name = "cbModel"
        Me.cbModel.Properties.Appearance.Options.UseTextOptions = True
        Me.cbModel.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbModel.Properties.Caption = "Model"
        Me.cbModel.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbModel.RecordName = Nothing
        Me.cbModel.Size = New System.Drawing.Size(168, 19)
        Me.cbModel.Svmc = 0
        Me.cbModel.TabIndex = 8
        Me.cbModel.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbModel.TextImageRelation = Nothing
        Me.cbModel.UseVisualStyleBackColor = False
        Me.cbModel.Vmc = 0
        '
        'cbJobType
        '
        Me.cbJobType.Amc = 0
        Me.cbJobType.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbJobType.Enabled = False
        Me.cbJobType.FlatStyle = Nothing
        Me.cbJobType.Location = New System.Drawing.Point(24, 176)
        Me.cbJobType.Name = "cbJobType"
        Me.cbJobType.Properties.Appearance.Options.UseTextOptions = True
        Me.cbJobType.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbJobType.Properties.Caption = "Job Type"
        Me.cbJobType.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbJobType.RecordName = Nothing
        Me.cbJobType.Size = New System.Drawing.Size(168, 19)
        Me.cbJobType.Svmc = 0
        Me.cbJobType.TabIndex = 9
        Me.cbJobType.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbJobType.TextImageRelation = Nothing
        Me.cbJobType.UseVisualStyleBackColor = False
        Me.cbJobType.Vmc = 0
        '
        'cbFran
        '
        Me.cbFran.Amc = 0
        Me.cbFran.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbFran.Enabled = False
        Me.cbFran.FlatStyle = Nothing
        Me.cbFran.Location = New System.Drawing.Point(24, 80)
        Me.cbFran.Name = "cbFran"
        Me.cbFran.Properties.Appearance.Options.UseTextOptions = True
        Me.cbFran.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbFran.Properties.Caption = "Franchise"
        Me.cbFran.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbFran.RecordName = Nothing
        Me.cbFran.Size = New System.Drawing.Size(168, 19)
        Me.cbFran.Svmc = 0
        Me.cbFran.TabIndex = 5
        Me.cbFran.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbFran.TextImageRelation = Nothing
        Me.cbFran.UseVisualStyleBackColor = False
        Me.cbFran.Vmc = 0
        '
        'cbMake
        '
        Me.cbMake.Amc = 0
        Me.cbMake.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbMake.Enabled = False
        Me.cbMake.FlatStyle = Nothing
        Me.cbMake.Location = New System.Drawing.Point(24, 128)
        Me.cbMake.Name = "cbMake"
        Me.cbMake.Properties.Appearance.Options.UseTextOptions = True
        Me.cbMake.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbMake.Properties.Caption = "Make"
        Me.cbMake.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbMake.RecordName = Nothing
        Me.cbMake.Size = New System.Drawing.Size(168, 19)
        Me.cbMake.Svmc = 0
        Me.cbMake.TabIndex = 7
        Me.cbMake.TextAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbMake.TextImageRelation = Nothing
        Me.cbMake.UseVisualStyleBackColor = False
        Me.cbMake.Vmc = 0
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.Enabled = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(248, 192)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 11
        Me.DmsButton2.Text = "&Save"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(480, 32)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 2
        Me.DmsButton1.Text = "&Edit"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(40, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Nominal Code"
        '
        'DmsItemList1
        '
        Me.DmsItemList1.Amc = 1
        Me.DmsItemList1.DisplayId = True
        Me.DmsItemList1.DmsRecordName = "Nominal"
        Me.DmsItemList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsItemList1.Location = New System.Drawing.Point(208, 32)
        Me.DmsItemList1.LookupAmc = 1
        Me.DmsItemList1.LookupFileName = "NOMINAL.CODE"
        Me.DmsItemList1.Name = "DmsItemList1"
        Me.DmsItemList1.Prefix = Nothing
        Me.DmsItemList1.Selection = DorleVo.DmsItemList.SelectionList.None
        Me.DmsItemList1.Size = New System.Drawing.Size(232, 24)
        Me.DmsItemList1.Sorted = True
        Me.DmsItemList1.Svmc = 0
        Me.DmsItemList1.TabIndex = 1
        Me.DmsItemList1.Vmc = 0
        '
        'tabFranchise
        '
        Me.tabFranchise.Controls.Add(Me.tblFranchise)
        Me.tabFranchise.Name = "tabFranchise"
        Me.tabFranchise.Size = New System.Drawing.Size(666, 380)
        Me.tabFranchise.Text = "Franchise"
        '
        'tblFranchise
        '
        Me.tblFranchise.AllowManualSort = False
        Me.tblFranchise.AllowMultiSelect = False
        Me.tblFranchise.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblFranchise.Appearance.Options.UseFont = True
        Me.tblFranchise.Backcolor = System.Drawing.Color.Empty
        Me.tblFranchise.Checked = False
        Me.tblFranchise.Cols = 0
        Me.tblFranchise.ColumnAutoSize = True
        Me.tblFranchise.DmsDataControl = Nothing
        Me.tblFranchise.Location = New System.Drawing.Point(8, 8)
        Me.tblFranchise.Name = "tblFranchise"
        Me.tblFranchise.NoRefresh = False
        Me.tblFranchise.Size = New System.Drawing.Size(368, 272)
        Me.tblFranchise.TabIndex = 12
        Me.tblFranchise.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'tabSalesCat
        '
        Me.tabSalesCat.Controls.Add(Me.tblSalesCat)
        Me.tabSalesCat.Name = "tabSalesCat"
        Me.tabSalesCat.Size = New System.Drawing.Size(666, 380)
        Me.tabSalesCat.Text = "Sales Category"
        '
        'tblSalesCat
        '
        Me.tblSalesCat.AllowManualSort = False
        Me.tblSalesCat.AllowMultiSelect = False
        Me.tblSalesCat.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSalesCat.Appearance.Options.UseFont = True
        Me.tblSalesCat.Backcolor = System.Drawing.Color.Empty
        Me.tblSalesCat.Checked = False
        Me.tblSalesCat.Cols = 0
        Me.tblSalesCat.ColumnAutoSize = True
        Me.tblSalesCat.DmsDataControl = Nothing
        Me.tblSalesCat.Location = New System.Drawing.Point(7, 6)
        Me.tblSalesCat.Name = "tblSalesCat"
        Me.tblSalesCat.NoRefresh = False
        Me.tblSalesCat.Size = New System.Drawing.Size(368, 272)
        Me.tblSalesCat.TabIndex = 13
        Me.tblSalesCat.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'tabPartsCat
        '
        Me.tabPartsCat.Controls.Add(Me.tblPartsCat)
        Me.tabPartsCat.Name = "tabPartsCat"
        Me.tabPartsCat.Size = New System.Drawing.Size(666, 380)
        Me.tabPartsCat.Text = "Parts Category"
        '
        'tblPartsCat
        '
        Me.tblPartsCat.AllowManualSort = False
        Me.tblPartsCat.AllowMultiSelect = False
        Me.tblPartsCat.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPartsCat.Appearance.Options.UseFont = True
        Me.tblPartsCat.Backcolor = System.Drawing.Color.Empty
        Me.tblPartsCat.Checked = False
        Me.tblPartsCat.Cols = 0
        Me.tblPartsCat.ColumnAutoSize = True
        Me.tblPartsCat.DmsDataControl = Nothing
        Me.tblPartsCat.Location = New System.Drawing.Point(7, 7)
        Me.tblPartsCat.Name = "tblPartsCat"
        Me.tblPartsCat.NoRefresh = False
        Me.tblPartsCat.Size = New System.Drawing.Size(368, 272)
        Me.tblPartsCat.TabIndex = 14
        Me.tblPartsCat.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'tabServiceCat
        '
        Me.tabServiceCat.Controls.Add(Me.tblServiceCat)
        Me.tabServiceCat.Name = "tabServiceCat"
        Me.tabServiceCat.Size = New System.Drawing.Size(666, 380)
        Me.tabServiceCat.Text = "Service Category"
        '
        'tblServiceCat
        '
        Me.tblServiceCat.AllowManualSort = False
        Me.tblServiceCat.AllowMultiSelect = False
        Me.tblServiceCat.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblServiceCat.Appearance.Options.UseFont = True
        Me.tblServiceCat.Backcolor = System.Drawing.Color.Empty
        Me.tblServiceCat.Checked = False
        Me.tblServiceCat.Cols = 0
        Me.tblServiceCat.ColumnAutoSize = True
        Me.tblServiceCat.DmsDataControl = Nothing
        Me.tblServiceCat.Location = New System.Drawing.Point(8, 7)
        Me.tblServiceCat.Name = "tblServiceCat"
        Me.tblServiceCat.NoRefresh = False
        Me.tblServiceCat.Size = New System.Drawing.Size(368, 272)
        Me.tblServiceCat.TabIndex = 15
        Me.tblServiceCat.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'tabVehicle
        '
        Me.tabVehicle.Controls.Add(Me.tblModel)
        Me.tabVehicle.Controls.Add(Me.Splitter1)
        Me.tabVehicle.Controls.Add(Me.tblMake)
        Me.tabVehicle.Name = "tabVehicle"
        Me.tabVehicle.Size = New System.Drawing.Size(666, 380)
        Me.tabVehicle.Text = "Vehicle"
        '
        'tblModel
        '
        Me.tblModel.AllowManualSort = False
        Me.tblModel.AllowMultiSelect = False
        Me.tblModel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblModel.Appearance.Options.UseFont = True
        Me.tblModel.Backcolor = System.Drawing.Color.Empty
        Me.tblModel.Checked = False
        Me.tblModel.Cols = 0
        Me.tblModel.ColumnAutoSize = True
        Me.tblModel.DmsDataControl = Nothing
        Me.tblModel.Dock = System.Windows.Forms.DockStyle.Right
        Me.tblModel.Location = New System.Drawing.Point(335, 0)
        Me.tblModel.Name = "tblModel"
        Me.tblModel.NoRefresh = False
        Me.tblModel.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.tblModel.Size = New System.Drawing.Size(331, 380)
        Me.tblModel.TabIndex = 17
        Me.tblModel.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(324, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 380)
        Me.Splitter1.TabIndex = 4
        Me.Splitter1.TabStop = False
        '
        'tblMake
        '
        Me.tblMake.AllowManualSort = False
        Me.tblMake.AllowMultiSelect = False
        Me.tblMake.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblMake.Appearance.Options.UseFont = True
        Me.tblMake.Backcolor = System.Drawing.Color.Empty
        Me.tblMake.Checked = False
        Me.tblMake.Cols = 0
        Me.tblMake.ColumnAutoSize = True
        Me.tblMake.DmsDataControl = Nothing
        Me.tblMake.Dock = System.Windows.Forms.DockStyle.Left
        Me.tblMake.Location = New System.Drawing.Point(0, 0)
        Me.tblMake.Name = "tblMake"
        Me.tblMake.NoRefresh = False
        Me.tblMake.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.tblMake.Size = New System.Drawing.Size(324, 380)
        Me.tblMake.TabIndex = 16
        Me.tblMake.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'tabJobType
        '
        Me.tabJobType.Controls.Add(Me.tblJobType)
        Me.tabJobType.Name = "tabJobType"
        Me.tabJobType.Size = New System.Drawing.Size(666, 380)
        Me.tabJobType.Text = "Job Type Analysis"
        '
        'tblJobType
        '
        Me.tblJobType.AllowManualSort = False
        Me.tblJobType.AllowMultiSelect = False
        Me.tblJobType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblJobType.Appearance.Options.UseFont = True
        Me.tblJobType.Backcolor = System.Drawing.Color.Empty
        Me.tblJobType.Checked = False
        Me.tblJobType.Cols = 0
        Me.tblJobType.ColumnAutoSize = True
        Me.tblJobType.DmsDataControl = Nothing
        Me.tblJobType.Location = New System.Drawing.Point(8, 7)
        Me.tblJobType.Name = "tblJobType"
        Me.tblJobType.NoRefresh = False
        Me.tblJobType.Size = New System.Drawing.Size(368, 272)
        Me.tblJobType.TabIndex = 18
        Me.tblJobType.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(884, 461)
        Me.Panel1.TabIndex = 5
        '
        'frmMapCutol
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(884, 461)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMapCutol"
        Me.Text = "Nominal Ledger Summary Configuration"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.cbCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbStats.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbJobType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbFran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMake.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabFranchise.ResumeLayout(False)
        Me.tabSalesCat.ResumeLayout(False)
        Me.tabPartsCat.ResumeLayout(False)
        Me.tabServiceCat.ResumeLayout(False)
        Me.tabVehicle.ResumeLayout(False)
        Me.tabJobType.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cbCategory As DorleVo.DmsCheckBox
    Friend WithEvents cbMake As DorleVo.DmsCheckBox
    Friend WithEvents cbModel As DorleVo.DmsCheckBox
    Friend WithEvents cbJobType As DorleVo.DmsCheckBox
    Friend WithEvents cbFran As DorleVo.DmsCheckBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DmsItemList1 As DorleVo.DmsItemList
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents cbStats As DorleVo.DmsCheckBox
    Friend WithEvents tabFranchise As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblFranchise As DorleVo.DmsTable
    Friend WithEvents tabSalesCat As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabVehicle As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabJobType As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabPartsCat As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblSalesCat As DorleVo.DmsTable
    Friend WithEvents tblServiceCat As DorleVo.DmsTable
    Friend WithEvents tblPartsCat As DorleVo.DmsTable
    Friend WithEvents tabServiceCat As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblJobType As DorleVo.DmsTable
    Friend WithEvents tblMake As DorleVo.DmsTable
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tblModel As DorleVo.DmsTable
    Friend WithEvents lstDepartment As DorleVo.DmsLookup
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnLoad As DorleVo.DmsButton
End Class
