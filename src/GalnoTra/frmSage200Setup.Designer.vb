<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSage200Setup
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSage200Setup))
        Me.Label5 = New DorleVo.DmsLabel()
        Me.tblNominalMap = New DorleVo.DmsTable()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.btnSave = New DorleVo.DmsButton()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabGeneral = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabSalesCat = New DevExpress.XtraTab.XtraTabPage()
        Me.tblSalesCategory = New DorleVo.DmsTable()
        Me.tabParts = New DevExpress.XtraTab.XtraTabPage()
        Me.tblPartsCategories = New DorleVo.DmsTable()
        Me.tabReceipts = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.tabNominal = New DevExpress.XtraTab.XtraTabPage()
        Me.btnExportNominalMap = New DorleVo.DmsButton()
        Me.btnNomIgnore = New DorleVo.DmsButton()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.tblCodestoIgnore = New DorleVo.DmsTable()
        Me.tabWorksCat = New DevExpress.XtraTab.XtraTabPage()
        Me.tblWorksCategories = New DorleVo.DmsTable()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        Me.tabSalesCat.SuspendLayout()
        Me.tabParts.SuspendLayout()
        Me.tabReceipts.SuspendLayout()
        Me.tabNominal.SuspendLayout()
        Me.tabWorksCat.SuspendLayout()
        Me.SuspendLayout()
        Me.StatusBar1.Location = New System.Drawing.Point(24, 710)
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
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
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(327, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Dms - Sage Transfer Table"
        Me.Label5.TextAlign = Nothing
        Me.tblNominalMap.AllowManualSort = True
        Me.tblNominalMap.AllowMultiSelect = False
        Me.tblNominalMap.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblNominalMap.Appearance.Options.UseFont = True
        Me.tblNominalMap.Backcolor = System.Drawing.Color.Empty
        Me.tblNominalMap.Checked = False
        Me.tblNominalMap.Cols = 0
        Me.tblNominalMap.ColumnAutoSize = True
        Me.tblNominalMap.DmsDataControl = Nothing
        Me.tblNominalMap.Location = New System.Drawing.Point(328, 40)
        Me.tblNominalMap.Name = "tblNominalMap"
        Me.tblNominalMap.NoRefresh = False
        Me.tblNominalMap.Size = New System.Drawing.Size(534, 520)
        Me.tblNominalMap.TabIndex = 11
        Me.tblNominalMap.TableStyle = DorleVo.DmsTable.Style.Standard
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(868, 527)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 13
        Me.DmsButton1.Text = "Add"
        Me.DmsButton1.UseVisualStyleBackColor = False
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(880, 648)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 15
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        Me.TabControl1.Location = New System.Drawing.Point(24, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabGeneral
        Me.TabControl1.Size = New System.Drawing.Size(976, 600)
        Me.TabControl1.TabIndex = 20
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGeneral, Me.tabSalesCat, Me.tabParts, Me.tabReceipts, Me.tabNominal, Me.tabWorksCat})
        Me.tabGeneral.Controls.Add(Me.DmsTextBox7)
        Me.tabGeneral.Controls.Add(Me.DmsButton2)
        Me.tabGeneral.Controls.Add(Me.Label9)
        Me.tabGeneral.Controls.Add(Me.DmsTextBox1)
        Me.tabGeneral.Controls.Add(Me.Label1)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(970, 572)
        Me.tabGeneral.Text = "General Details"
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(200, 8)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "SageParams"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(232, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Directory to Store Sage Files"
        Me.Label1.TextAlign = Nothing
        Me.tabSalesCat.Controls.Add(Me.tblSalesCategory)
        Me.tabSalesCat.Name = "tabSalesCat"
        Me.tabSalesCat.Size = New System.Drawing.Size(970, 572)
        Me.tabSalesCat.Text = "Sales Categories"
        Me.tblSalesCategory.AllowManualSort = False
        Me.tblSalesCategory.AllowMultiSelect = False
        Me.tblSalesCategory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSalesCategory.Appearance.Options.UseFont = True
        Me.tblSalesCategory.Backcolor = System.Drawing.Color.Empty
        Me.tblSalesCategory.Checked = False
        Me.tblSalesCategory.Cols = 0
        Me.tblSalesCategory.ColumnAutoSize = True
        Me.tblSalesCategory.DmsDataControl = Nothing
        Me.tblSalesCategory.Location = New System.Drawing.Point(24, 24)
        Me.tblSalesCategory.Name = "tblSalesCategory"
        Me.tblSalesCategory.NoRefresh = False
        Me.tblSalesCategory.Size = New System.Drawing.Size(512, 376)
        Me.tblSalesCategory.TabIndex = 2
        Me.tblSalesCategory.TableStyle = DorleVo.DmsTable.Style.Standard
        Me.tabParts.Controls.Add(Me.tblPartsCategories)
        Me.tabParts.Name = "tabParts"
        Me.tabParts.Size = New System.Drawing.Size(970, 572)
        Me.tabParts.Text = "Parts Categories"
        Me.tblPartsCategories.AllowManualSort = False
        Me.tblPartsCategories.AllowMultiSelect = False
        Me.tblPartsCategories.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPartsCategories.Appearance.Options.UseFont = True
        Me.tblPartsCategories.Backcolor = System.Drawing.Color.Empty
        Me.tblPartsCategories.Checked = False
        Me.tblPartsCategories.Cols = 0
        Me.tblPartsCategories.ColumnAutoSize = True
        Me.tblPartsCategories.DmsDataControl = Nothing
        Me.tblPartsCategories.Location = New System.Drawing.Point(16, 16)
        Me.tblPartsCategories.Name = "tblPartsCategories"
        Me.tblPartsCategories.NoRefresh = False
        Me.tblPartsCategories.Size = New System.Drawing.Size(512, 376)
        Me.tblPartsCategories.TabIndex = 3
        Me.tblPartsCategories.TableStyle = DorleVo.DmsTable.Style.Standard
        Me.tabReceipts.Controls.Add(Me.DmsTextBox6)
        Me.tabReceipts.Controls.Add(Me.Label8)
        Me.tabReceipts.Controls.Add(Me.DmsTextBox3)
        Me.tabReceipts.Controls.Add(Me.Label3)
        Me.tabReceipts.Controls.Add(Me.DmsTextBox5)
        Me.tabReceipts.Controls.Add(Me.Label7)
        Me.tabReceipts.Controls.Add(Me.DmsTextBox4)
        Me.tabReceipts.Controls.Add(Me.Label6)
        Me.tabReceipts.Controls.Add(Me.DmsTextBox2)
        Me.tabReceipts.Controls.Add(Me.Label2)
        Me.tabReceipts.Name = "tabReceipts"
        Me.tabReceipts.Size = New System.Drawing.Size(970, 572)
        Me.tabReceipts.Text = "Receipts"
        Me.DmsTextBox6.Amc = 5
        Me.DmsTextBox6.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(480, 40)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "SageParams"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 8
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox6.Vmc = 1
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(288, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(146, 13)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Sales Ledger for Service Cash "
        Me.Label8.TextAlign = Nothing
        Me.DmsTextBox3.Amc = 2
        Me.DmsTextBox3.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(480, 8)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "SageParams"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 7
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 2
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(288, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Bank Account Department"
        Me.Label3.TextAlign = Nothing
        Me.DmsTextBox5.Amc = 4
        Me.DmsTextBox5.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(200, 72)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "SageParams"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 6
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox5.Vmc = 1
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Sales Ledger for Vehicles "
        Me.Label7.TextAlign = Nothing
        Me.DmsTextBox4.Amc = 3
        Me.DmsTextBox4.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(200, 40)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "SageParams"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 5
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 1
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Sales Ledger for Parts Cash "
        Me.Label6.TextAlign = Nothing
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(200, 8)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "SageParams"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 4
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 1
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Bank Account Nominal Code"
        Me.Label2.TextAlign = Nothing
        Me.tabNominal.Controls.Add(Me.btnExportNominalMap)
        Me.tabNominal.Controls.Add(Me.btnNomIgnore)
        Me.tabNominal.Controls.Add(Me.Label4)
        Me.tabNominal.Controls.Add(Me.tblCodestoIgnore)
        Me.tabNominal.Controls.Add(Me.Label5)
        Me.tabNominal.Controls.Add(Me.tblNominalMap)
        Me.tabNominal.Controls.Add(Me.DmsButton1)
        Me.tabNominal.Name = "tabNominal"
        Me.tabNominal.Size = New System.Drawing.Size(970, 572)
        Me.tabNominal.Text = "Nominal Map"
        Me.btnExportNominalMap.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportNominalMap.Appearance.Options.UseFont = True
        Me.btnExportNominalMap.DefaultButton = False
        Me.btnExportNominalMap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportNominalMap.Location = New System.Drawing.Point(868, 484)
        Me.btnExportNominalMap.Name = "btnExportNominalMap"
        Me.btnExportNominalMap.Size = New System.Drawing.Size(75, 23)
        Me.btnExportNominalMap.TabIndex = 12
        Me.btnExportNominalMap.Text = "Export"
        Me.btnExportNominalMap.UseVisualStyleBackColor = False
        Me.btnNomIgnore.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNomIgnore.Appearance.Options.UseFont = True
        Me.btnNomIgnore.DefaultButton = False
        Me.btnNomIgnore.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNomIgnore.Location = New System.Drawing.Point(160, 120)
        Me.btnNomIgnore.Name = "btnNomIgnore"
        Me.btnNomIgnore.Size = New System.Drawing.Size(75, 23)
        Me.btnNomIgnore.TabIndex = 10
        Me.btnNomIgnore.Text = "Add"
        Me.btnNomIgnore.UseVisualStyleBackColor = False
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(211, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "DMS Nominal Codes to Not Transfer to Sage"
        Me.Label4.TextAlign = Nothing
        Me.tblCodestoIgnore.AllowManualSort = False
        Me.tblCodestoIgnore.AllowMultiSelect = False
        Me.tblCodestoIgnore.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblCodestoIgnore.Appearance.Options.UseFont = True
        Me.tblCodestoIgnore.Backcolor = System.Drawing.Color.Empty
        Me.tblCodestoIgnore.Checked = False
        Me.tblCodestoIgnore.Cols = 0
        Me.tblCodestoIgnore.ColumnAutoSize = True
        Me.tblCodestoIgnore.DmsDataControl = Nothing
        Me.tblCodestoIgnore.Location = New System.Drawing.Point(16, 40)
        Me.tblCodestoIgnore.Name = "tblCodestoIgnore"
        Me.tblCodestoIgnore.NoRefresh = False
        Me.tblCodestoIgnore.Size = New System.Drawing.Size(136, 104)
        Me.tblCodestoIgnore.TabIndex = 9
        Me.tblCodestoIgnore.TableStyle = DorleVo.DmsTable.Style.Standard
        Me.tabWorksCat.Controls.Add(Me.tblWorksCategories)
        Me.tabWorksCat.Name = "tabWorksCat"
        Me.tabWorksCat.Size = New System.Drawing.Size(970, 572)
        Me.tabWorksCat.Text = "Works Categories"
        Me.tblWorksCategories.AllowManualSort = False
        Me.tblWorksCategories.AllowMultiSelect = False
        Me.tblWorksCategories.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblWorksCategories.Appearance.Options.UseFont = True
        Me.tblWorksCategories.Backcolor = System.Drawing.Color.Empty
        Me.tblWorksCategories.Checked = False
        Me.tblWorksCategories.Cols = 0
        Me.tblWorksCategories.ColumnAutoSize = True
        Me.tblWorksCategories.DmsDataControl = Nothing
        Me.tblWorksCategories.Location = New System.Drawing.Point(16, 16)
        Me.tblWorksCategories.Name = "tblWorksCategories"
        Me.tblWorksCategories.NoRefresh = False
        Me.tblWorksCategories.Size = New System.Drawing.Size(512, 376)
        Me.tblWorksCategories.TabIndex = 14
        Me.tblWorksCategories.TableStyle = DorleVo.DmsTable.Style.Standard
        Me.DmsTextBox7.Amc = 1
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(200, 38)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "ReCreate"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(123, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 9
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox7.Vmc = 0
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(348, 38)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(84, 23)
        Me.DmsButton2.TabIndex = 8
        Me.DmsButton2.Text = "Re-Create File"
        Me.DmsButton2.UseVisualStyleBackColor = False
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(184, 23)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Date to Re-Create File For:"
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnSave)
        Me.Name = "frmSage200Setup"
        Me.Text = "Sage 200 Setup"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        Me.tabSalesCat.ResumeLayout(False)
        Me.tabParts.ResumeLayout(False)
        Me.tabReceipts.ResumeLayout(False)
        Me.tabReceipts.PerformLayout()
        Me.tabNominal.ResumeLayout(False)
        Me.tabNominal.PerformLayout()
        Me.tabWorksCat.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAddNominaltoIgnore As DorleVo.DmsButton
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents tblNominalMap As DorleVo.DmsTable
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabGeneral As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabReceipts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabNominal As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSalesCat As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabParts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabWorksCat As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents btnNomIgnore As DorleVo.DmsButton
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents tblCodestoIgnore As DorleVo.DmsTable
    Friend WithEvents tblSalesCategory As DorleVo.DmsTable
    Friend WithEvents tblWorksCategories As DorleVo.DmsTable
    Friend WithEvents btnExportNominalMap As DorleVo.DmsButton
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tblPartsCategories As DorleVo.DmsTable
End Class
