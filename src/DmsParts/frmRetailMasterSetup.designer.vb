<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRetailMasterSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRetailMasterSetup))
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.btnSearch = New DorleVo.DmsButton()
        Me.btnSave = New DorleVo.DmsButton()
        Me.txtSubCategory = New DorleVo.DmsLookup()
        Me.txtCategory = New DorleVo.DmsLookup()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tbBasic = New DevExpress.XtraTab.XtraTabPage()
        Me.tbMatrix = New DevExpress.XtraTab.XtraTabPage()
        Me.btnCreateMatrix = New DorleVo.DmsButton()
        Me.btnAdd4 = New DorleVo.DmsButton()
        Me.btnAdd3 = New DorleVo.DmsButton()
        Me.btnAdd2 = New DorleVo.DmsButton()
        Me.btnAdd1 = New DorleVo.DmsButton()
        Me.rptMatrix = New DorleVo.DmsReport()
        Me.tblMatrix4 = New DorleVo.DmsTable()
        Me.tblMatrix3 = New DorleVo.DmsTable()
        Me.tblMatrix2 = New DorleVo.DmsTable()
        Me.tblMatrix1 = New DorleVo.DmsTable()
        Me.lblMatrixDesc4 = New DorleVo.DmsLabel()
        Me.lblMatrixDesc3 = New DorleVo.DmsLabel()
        Me.lblMatrixDesc2 = New DorleVo.DmsLabel()
        Me.lblMatrixDesc1 = New DorleVo.DmsLabel()
        Me.DmsLookup4 = New DorleVo.DmsLookup()
        Me.Matrix = New DorleVo.DmsLabel()
        Me.tabSalesReport = New DevExpress.XtraTab.XtraTabPage()
        Me.rptSales = New DorleVo.DmsReport()
        Me.btnReport = New DorleVo.DmsButton()
        Me.DmsLookup5 = New DorleVo.DmsLookup()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbBasic.SuspendLayout()
        Me.tbMatrix.SuspendLayout()
        Me.tabSalesReport.SuspendLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 710)
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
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
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 15
        Me.DmsTextBox9.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(128, 270)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "Part"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(272, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 69
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox9.Vmc = 0
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(8, 270)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(109, 13)
        Me.Label15.TabIndex = 68
        Me.Label15.Text = "Manufacturers Part No"
        Me.Label15.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 14
        Me.DmsTextBox8.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(128, 398)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Part"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 67
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox8.Vmc = 0
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(8, 398)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 13)
        Me.Label13.TabIndex = 66
        Me.Label13.Text = "Date of Creation"
        Me.Label13.TextAlign = Nothing
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(800, 672)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 65
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.DefaultButton = False
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Location = New System.Drawing.Point(384, 8)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 64
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.Enabled = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(912, 672)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 63
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'txtSubCategory
        '
        Me.txtSubCategory.AllowCreate = True
        Me.txtSubCategory.Amc = 13
        Me.txtSubCategory.DefaultValue = Nothing
        Me.txtSubCategory.Description = Nothing
        Me.txtSubCategory.DmsRecordName = "Part"
        Me.txtSubCategory.Enabled = False
        Me.txtSubCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubCategory.Location = New System.Drawing.Point(128, 366)
        Me.txtSubCategory.LookupAmc = "1"
        Me.txtSubCategory.LookupFileName = "PROFILE.TABLES"
        Me.txtSubCategory.LookupItemName = ""
        Me.txtSubCategory.Name = "txtSubCategory"
        Me.txtSubCategory.Size = New System.Drawing.Size(456, 24)
        Me.txtSubCategory.Svmc = 0
        Me.txtSubCategory.TabIndex = 61
        Me.txtSubCategory.Value = Nothing
        Me.txtSubCategory.Vmc = 0
        '
        'txtCategory
        '
        Me.txtCategory.AllowCreate = True
        Me.txtCategory.Amc = 12
        Me.txtCategory.DefaultValue = Nothing
        Me.txtCategory.Description = Nothing
        Me.txtCategory.DmsRecordName = "Part"
        Me.txtCategory.Enabled = False
        Me.txtCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategory.Location = New System.Drawing.Point(128, 334)
        Me.txtCategory.LookupAmc = "1"
        Me.txtCategory.LookupFileName = "PROFILE.TABLES"
        Me.txtCategory.LookupItemName = ""
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(456, 24)
        Me.txtCategory.Svmc = 0
        Me.txtCategory.TabIndex = 60
        Me.txtCategory.Value = Nothing
        Me.txtCategory.Vmc = 0
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = True
        Me.DmsLookup3.Amc = 11
        Me.DmsLookup3.DefaultValue = Nothing
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsRecordName = "Part"
        Me.DmsLookup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Location = New System.Drawing.Point(128, 302)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "RETAIL.DEPARTMENTS"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(456, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 59
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 0
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 10
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(416, 238)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Part"
        Me.DmsAccountList1.Size = New System.Drawing.Size(312, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 58
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.Supplier
        Me.DmsAccountList1.Vmc = 0
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 9
        Me.DmsTextBox7.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(128, 238)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Part"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 57
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox7.Vmc = 0
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 7
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsRecordName = "Part"
        Me.DmsLookup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Location = New System.Drawing.Point(128, 174)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupFileName = "PARAMETERS"
        Me.DmsLookup2.LookupItemName = "VAT.RATES"
        Me.DmsLookup2.IsCompany = True
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(256, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 56
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 8
        Me.DmsTextBox6.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(128, 206)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Part"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 55
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox6.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 6
        Me.DmsTextBox5.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(128, 142)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Part"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 54
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(128, 110)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Part"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 53
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = True
        Me.DmsLookup1.Amc = 3
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsRecordName = "Part"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(128, 46)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "RETAIL.SUPPLIERS"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(456, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 51
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(296, 238)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 13)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "Supplier Account"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(128, 14)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Part"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(272, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 49
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(144, 8)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Part"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 48
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(8, 366)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 13)
        Me.Label12.TabIndex = 47
        Me.Label12.Text = "Sub-Category"
        Me.Label12.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(8, 334)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Category"
        Me.Label11.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(8, 302)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "Department"
        Me.Label10.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(8, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "Supplier"
        Me.Label9.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 238)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 13)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Cost Price (ex VAT)"
        Me.Label8.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 206)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Sale Price (ex VAT)"
        Me.Label7.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(8, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "VAT Code"
        Me.Label6.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "Sale Price (inc Vat)"
        Me.Label5.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 13)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "RRP"
        Me.Label4.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Product Code"
        Me.Label1.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 4
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(8, 78)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Group Pricing ?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Part"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(136, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 70
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(24, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tbBasic
        Me.TabControl1.Size = New System.Drawing.Size(984, 616)
        Me.TabControl1.TabIndex = 71
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbBasic, Me.tbMatrix, Me.tabSalesReport})
        '
        'tbBasic
        '
        Me.tbBasic.Controls.Add(Me.txtCategory)
        Me.tbBasic.Controls.Add(Me.DmsLookup3)
        Me.tbBasic.Controls.Add(Me.DmsTextBox8)
        Me.tbBasic.Controls.Add(Me.Label13)
        Me.tbBasic.Controls.Add(Me.txtSubCategory)
        Me.tbBasic.Controls.Add(Me.DmsTextBox9)
        Me.tbBasic.Controls.Add(Me.Label15)
        Me.tbBasic.Controls.Add(Me.DmsTextBox7)
        Me.tbBasic.Controls.Add(Me.DmsLookup2)
        Me.tbBasic.Controls.Add(Me.DmsTextBox6)
        Me.tbBasic.Controls.Add(Me.DmsTextBox5)
        Me.tbBasic.Controls.Add(Me.DmsTextBox4)
        Me.tbBasic.Controls.Add(Me.DmsAccountList1)
        Me.tbBasic.Controls.Add(Me.DmsLookup1)
        Me.tbBasic.Controls.Add(Me.Label14)
        Me.tbBasic.Controls.Add(Me.DmsTextBox2)
        Me.tbBasic.Controls.Add(Me.Label12)
        Me.tbBasic.Controls.Add(Me.Label11)
        Me.tbBasic.Controls.Add(Me.Label10)
        Me.tbBasic.Controls.Add(Me.Label9)
        Me.tbBasic.Controls.Add(Me.Label8)
        Me.tbBasic.Controls.Add(Me.Label7)
        Me.tbBasic.Controls.Add(Me.Label6)
        Me.tbBasic.Controls.Add(Me.Label5)
        Me.tbBasic.Controls.Add(Me.Label4)
        Me.tbBasic.Controls.Add(Me.Label2)
        Me.tbBasic.Controls.Add(Me.DmsCheckBox1)
        Me.tbBasic.Name = "tbBasic"
        Me.tbBasic.Size = New System.Drawing.Size(978, 588)
        Me.tbBasic.Text = "Basic Setup"
        '
        'tbMatrix
        '
        Me.tbMatrix.Controls.Add(Me.btnCreateMatrix)
        Me.tbMatrix.Controls.Add(Me.btnAdd4)
        Me.tbMatrix.Controls.Add(Me.btnAdd3)
        Me.tbMatrix.Controls.Add(Me.btnAdd2)
        Me.tbMatrix.Controls.Add(Me.btnAdd1)
        Me.tbMatrix.Controls.Add(Me.rptMatrix)
        Me.tbMatrix.Controls.Add(Me.tblMatrix4)
        Me.tbMatrix.Controls.Add(Me.tblMatrix3)
        Me.tbMatrix.Controls.Add(Me.tblMatrix2)
        Me.tbMatrix.Controls.Add(Me.tblMatrix1)
        Me.tbMatrix.Controls.Add(Me.lblMatrixDesc4)
        Me.tbMatrix.Controls.Add(Me.lblMatrixDesc3)
        Me.tbMatrix.Controls.Add(Me.lblMatrixDesc2)
        Me.tbMatrix.Controls.Add(Me.lblMatrixDesc1)
        Me.tbMatrix.Controls.Add(Me.DmsLookup4)
        Me.tbMatrix.Controls.Add(Me.Matrix)
        Me.tbMatrix.Name = "tbMatrix"
        Me.tbMatrix.Size = New System.Drawing.Size(978, 588)
        Me.tbMatrix.Text = "Matrix"
        '
        'btnCreateMatrix
        '
        Me.btnCreateMatrix.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateMatrix.Appearance.Options.UseFont = True
        Me.btnCreateMatrix.DefaultButton = False
        Me.btnCreateMatrix.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateMatrix.Location = New System.Drawing.Point(592, 16)
        Me.btnCreateMatrix.Name = "btnCreateMatrix"
        Me.btnCreateMatrix.Size = New System.Drawing.Size(72, 23)
        Me.btnCreateMatrix.TabIndex = 69
        Me.btnCreateMatrix.Text = "Create"
        Me.btnCreateMatrix.UseVisualStyleBackColor = False
        '
        'btnAdd4
        '
        Me.btnAdd4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd4.Appearance.Options.UseFont = True
        Me.btnAdd4.DefaultButton = False
        Me.btnAdd4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd4.Location = New System.Drawing.Point(848, 56)
        Me.btnAdd4.Name = "btnAdd4"
        Me.btnAdd4.Size = New System.Drawing.Size(40, 23)
        Me.btnAdd4.TabIndex = 68
        Me.btnAdd4.Text = "Add"
        Me.btnAdd4.UseVisualStyleBackColor = False
        Me.btnAdd4.Visible = False
        '
        'btnAdd3
        '
        Me.btnAdd3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd3.Appearance.Options.UseFont = True
        Me.btnAdd3.DefaultButton = False
        Me.btnAdd3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd3.Location = New System.Drawing.Point(616, 56)
        Me.btnAdd3.Name = "btnAdd3"
        Me.btnAdd3.Size = New System.Drawing.Size(40, 23)
        Me.btnAdd3.TabIndex = 67
        Me.btnAdd3.Text = "Add"
        Me.btnAdd3.UseVisualStyleBackColor = False
        Me.btnAdd3.Visible = False
        '
        'btnAdd2
        '
        Me.btnAdd2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd2.Appearance.Options.UseFont = True
        Me.btnAdd2.DefaultButton = False
        Me.btnAdd2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd2.Location = New System.Drawing.Point(392, 56)
        Me.btnAdd2.Name = "btnAdd2"
        Me.btnAdd2.Size = New System.Drawing.Size(40, 23)
        Me.btnAdd2.TabIndex = 66
        Me.btnAdd2.Text = "Add"
        Me.btnAdd2.UseVisualStyleBackColor = False
        Me.btnAdd2.Visible = False
        '
        'btnAdd1
        '
        Me.btnAdd1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd1.Appearance.Options.UseFont = True
        Me.btnAdd1.DefaultButton = False
        Me.btnAdd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd1.Location = New System.Drawing.Point(168, 56)
        Me.btnAdd1.Name = "btnAdd1"
        Me.btnAdd1.Size = New System.Drawing.Size(40, 23)
        Me.btnAdd1.TabIndex = 65
        Me.btnAdd1.Text = "Add"
        Me.btnAdd1.UseVisualStyleBackColor = False
        Me.btnAdd1.Visible = False
        '
        'rptMatrix
        '
        Me.rptMatrix.AllowColumnMove = False
        Me.rptMatrix.AllowSort = True
        Me.rptMatrix.AllowUpdate = False
        Me.rptMatrix.AllowUpdateOnBlur = False
        Me.rptMatrix.AlternatingRows = True
        Me.rptMatrix.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptMatrix.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptMatrix.Appearance.Options.UseFont = True
        Me.rptMatrix.AutoFilter = True
        Me.rptMatrix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptMatrix.CaptionHeight = 17
        Me.rptMatrix.CollapseColor = System.Drawing.Color.Black
        Me.rptMatrix.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptMatrix.DataMember = ""
        Me.rptMatrix.DataSource = Nothing
        Me.rptMatrix.DataView = Nothing
        Me.rptMatrix.DmsDataControl = Nothing
        Me.rptMatrix.ExpandColor = System.Drawing.Color.Black
        Me.rptMatrix.FetchRowStyles = True
        Me.rptMatrix.FilterBar = False
        Me.rptMatrix.GroupBar = False
        Me.rptMatrix.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptMatrix.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptMatrix.Heading = "Report"
        Me.rptMatrix.Location = New System.Drawing.Point(8, 240)
        Me.rptMatrix.MarqueeStyle = Nothing
        Me.rptMatrix.MultiSelect = False
        Me.rptMatrix.Name = "rptMatrix"
        Me.rptMatrix.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptMatrix.ScrollTrack = False
        Me.rptMatrix.ShowSelectedCell = True
        Me.rptMatrix.Size = New System.Drawing.Size(882, 334)
        Me.rptMatrix.SourceDataView = Nothing
        Me.rptMatrix.TabIndex = 10
        Me.rptMatrix.WrapCellPointer = True
        '
        'tblMatrix4
        '
        Me.tblMatrix4.AllowManualSort = False
        Me.tblMatrix4.AllowMultiSelect = False
        Me.tblMatrix4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblMatrix4.Appearance.Options.UseFont = True
        Me.tblMatrix4.Backcolor = System.Drawing.Color.Empty
        Me.tblMatrix4.Checked = False
        Me.tblMatrix4.Cols = 0
        Me.tblMatrix4.ColumnAutoSize = True
        Me.tblMatrix4.DmsDataControl = Nothing
        Me.tblMatrix4.Location = New System.Drawing.Point(696, 80)
        Me.tblMatrix4.Name = "tblMatrix4"
        Me.tblMatrix4.NoRefresh = False
        Me.tblMatrix4.Size = New System.Drawing.Size(192, 144)
        Me.tblMatrix4.TabIndex = 9
        Me.tblMatrix4.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'tblMatrix3
        '
        Me.tblMatrix3.AllowManualSort = False
        Me.tblMatrix3.AllowMultiSelect = False
        Me.tblMatrix3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblMatrix3.Appearance.Options.UseFont = True
        Me.tblMatrix3.Backcolor = System.Drawing.Color.Empty
        Me.tblMatrix3.Checked = False
        Me.tblMatrix3.Cols = 0
        Me.tblMatrix3.ColumnAutoSize = True
        Me.tblMatrix3.DmsDataControl = Nothing
        Me.tblMatrix3.Location = New System.Drawing.Point(464, 80)
        Me.tblMatrix3.Name = "tblMatrix3"
        Me.tblMatrix3.NoRefresh = False
        Me.tblMatrix3.Size = New System.Drawing.Size(192, 144)
        Me.tblMatrix3.TabIndex = 8
        Me.tblMatrix3.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'tblMatrix2
        '
        Me.tblMatrix2.AllowManualSort = False
        Me.tblMatrix2.AllowMultiSelect = False
        Me.tblMatrix2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblMatrix2.Appearance.Options.UseFont = True
        Me.tblMatrix2.Backcolor = System.Drawing.Color.Empty
        Me.tblMatrix2.Checked = False
        Me.tblMatrix2.Cols = 0
        Me.tblMatrix2.ColumnAutoSize = True
        Me.tblMatrix2.DmsDataControl = Nothing
        Me.tblMatrix2.Location = New System.Drawing.Point(240, 80)
        Me.tblMatrix2.Name = "tblMatrix2"
        Me.tblMatrix2.NoRefresh = False
        Me.tblMatrix2.Size = New System.Drawing.Size(192, 144)
        Me.tblMatrix2.TabIndex = 7
        Me.tblMatrix2.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'tblMatrix1
        '
        Me.tblMatrix1.AllowManualSort = False
        Me.tblMatrix1.AllowMultiSelect = False
        Me.tblMatrix1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblMatrix1.Appearance.Options.UseFont = True
        Me.tblMatrix1.Backcolor = System.Drawing.Color.Empty
        Me.tblMatrix1.Checked = False
        Me.tblMatrix1.Cols = 0
        Me.tblMatrix1.ColumnAutoSize = True
        Me.tblMatrix1.DmsDataControl = Nothing
        Me.tblMatrix1.Location = New System.Drawing.Point(16, 80)
        Me.tblMatrix1.Name = "tblMatrix1"
        Me.tblMatrix1.NoRefresh = False
        Me.tblMatrix1.Size = New System.Drawing.Size(192, 144)
        Me.tblMatrix1.TabIndex = 6
        Me.tblMatrix1.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'lblMatrixDesc4
        '
        Me.lblMatrixDesc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMatrixDesc4.ImageAlign = Nothing
        Me.lblMatrixDesc4.Location = New System.Drawing.Point(696, 56)
        Me.lblMatrixDesc4.Name = "lblMatrixDesc4"
        Me.lblMatrixDesc4.Size = New System.Drawing.Size(32, 13)
        Me.lblMatrixDesc4.TabIndex = 5
        Me.lblMatrixDesc4.Text = "Desc 4"
        Me.lblMatrixDesc4.TextAlign = Nothing
        '
        'lblMatrixDesc3
        '
        Me.lblMatrixDesc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMatrixDesc3.ImageAlign = Nothing
        Me.lblMatrixDesc3.Location = New System.Drawing.Point(464, 56)
        Me.lblMatrixDesc3.Name = "lblMatrixDesc3"
        Me.lblMatrixDesc3.Size = New System.Drawing.Size(32, 13)
        Me.lblMatrixDesc3.TabIndex = 4
        Me.lblMatrixDesc3.Text = "Desc 3"
        Me.lblMatrixDesc3.TextAlign = Nothing
        '
        'lblMatrixDesc2
        '
        Me.lblMatrixDesc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMatrixDesc2.ImageAlign = Nothing
        Me.lblMatrixDesc2.Location = New System.Drawing.Point(240, 56)
        Me.lblMatrixDesc2.Name = "lblMatrixDesc2"
        Me.lblMatrixDesc2.Size = New System.Drawing.Size(32, 13)
        Me.lblMatrixDesc2.TabIndex = 3
        Me.lblMatrixDesc2.Text = "Desc 2"
        Me.lblMatrixDesc2.TextAlign = Nothing
        '
        'lblMatrixDesc1
        '
        Me.lblMatrixDesc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMatrixDesc1.ImageAlign = Nothing
        Me.lblMatrixDesc1.Location = New System.Drawing.Point(16, 56)
        Me.lblMatrixDesc1.Name = "lblMatrixDesc1"
        Me.lblMatrixDesc1.Size = New System.Drawing.Size(32, 13)
        Me.lblMatrixDesc1.TabIndex = 2
        Me.lblMatrixDesc1.Text = "Desc 1"
        Me.lblMatrixDesc1.TextAlign = Nothing
        '
        'DmsLookup4
        '
        Me.DmsLookup4.AllowCreate = False
        Me.DmsLookup4.Amc = 16
        Me.DmsLookup4.DefaultValue = "1"
        Me.DmsLookup4.Description = Nothing
        Me.DmsLookup4.DmsRecordName = "Part"
        Me.DmsLookup4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup4.Location = New System.Drawing.Point(120, 16)
        Me.DmsLookup4.LookupAmc = "1"
        Me.DmsLookup4.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup4.LookupItemName = "RETAIL.MATRIX.LIST"
        Me.DmsLookup4.Name = "DmsLookup4"
        Me.DmsLookup4.Size = New System.Drawing.Size(456, 24)
        Me.DmsLookup4.Svmc = 0
        Me.DmsLookup4.TabIndex = 1
        Me.DmsLookup4.Value = Nothing
        Me.DmsLookup4.Vmc = 0
        '
        'Matrix
        '
        Me.Matrix.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Matrix.ImageAlign = Nothing
        Me.Matrix.Location = New System.Drawing.Point(16, 16)
        Me.Matrix.Name = "Matrix"
        Me.Matrix.Size = New System.Drawing.Size(30, 13)
        Me.Matrix.TabIndex = 0
        Me.Matrix.Text = "Matrix"
        Me.Matrix.TextAlign = Nothing
        '
        'tabSalesReport
        '
        Me.tabSalesReport.Controls.Add(Me.rptSales)
        Me.tabSalesReport.Controls.Add(Me.btnReport)
        Me.tabSalesReport.Controls.Add(Me.DmsLookup5)
        Me.tabSalesReport.Controls.Add(Me.Label17)
        Me.tabSalesReport.Controls.Add(Me.DmsCheckBox2)
        Me.tabSalesReport.Controls.Add(Me.DmsTextBox10)
        Me.tabSalesReport.Controls.Add(Me.DmsTextBox3)
        Me.tabSalesReport.Controls.Add(Me.Label16)
        Me.tabSalesReport.Controls.Add(Me.Label3)
        Me.tabSalesReport.Name = "tabSalesReport"
        Me.tabSalesReport.Size = New System.Drawing.Size(978, 588)
        Me.tabSalesReport.Text = "Sales Report"
        '
        'rptSales
        '
        Me.rptSales.AllowColumnMove = False
        Me.rptSales.AllowSort = False
        Me.rptSales.AllowUpdate = False
        Me.rptSales.AllowUpdateOnBlur = False
        Me.rptSales.AlternatingRows = False
        Me.rptSales.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptSales.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSales.Appearance.Options.UseFont = True
        Me.rptSales.AutoFilter = True
        Me.rptSales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptSales.CaptionHeight = 17
        Me.rptSales.CollapseColor = System.Drawing.Color.Black
        Me.rptSales.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSales.DataMember = ""
        Me.rptSales.DataSource = Nothing
        Me.rptSales.DataView = Nothing
        Me.rptSales.DmsDataControl = Nothing
        Me.rptSales.ExpandColor = System.Drawing.Color.Black
        Me.rptSales.FetchRowStyles = True
        Me.rptSales.FilterBar = False
        Me.rptSales.GroupBar = False
        Me.rptSales.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptSales.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptSales.Heading = "Report"
        Me.rptSales.Location = New System.Drawing.Point(16, 48)
        Me.rptSales.MarqueeStyle = Nothing
        Me.rptSales.MultiSelect = False
        Me.rptSales.Name = "rptSales"
        Me.rptSales.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSales.ScrollTrack = False
        Me.rptSales.ShowSelectedCell = True
        Me.rptSales.Size = New System.Drawing.Size(946, 526)
        Me.rptSales.SourceDataView = Nothing
        Me.rptSales.TabIndex = 8
        Me.rptSales.WrapCellPointer = True
        '
        'btnReport
        '
        Me.btnReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.Appearance.Options.UseFont = True
        Me.btnReport.DefaultButton = False
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Location = New System.Drawing.Point(832, 16)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnReport.TabIndex = 7
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'DmsLookup5
        '
        Me.DmsLookup5.AllowCreate = False
        Me.DmsLookup5.Amc = 2
        Me.DmsLookup5.DefaultValue = "1"
        Me.DmsLookup5.Description = New String() {"Matrix 1", "Matrix 2", "Matrix 3", "Matrix 4"}
        Me.DmsLookup5.DmsRecordName = "Report"
        Me.DmsLookup5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup5.Location = New System.Drawing.Point(88, 16)
        Me.DmsLookup5.LookupAmc = "0"
        Me.DmsLookup5.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup5.LookupItemName = Nothing
        Me.DmsLookup5.Name = "DmsLookup5"
        Me.DmsLookup5.Size = New System.Drawing.Size(112, 24)
        Me.DmsLookup5.Svmc = 0
        Me.DmsLookup5.TabIndex = 6
        Me.DmsLookup5.Value = New String() {"1", "2", "3", "4"}
        Me.DmsLookup5.Vmc = 0
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(16, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Analyse:"
        Me.Label17.TextAlign = Nothing
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 5
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(640, 16)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Show Detail by Shop"
        Me.DmsCheckBox2.RecordName = "Report"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(144, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 4
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 4
        Me.DmsTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(520, 16)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "Report"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 3
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox10.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(312, 16)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Report"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(72, 20)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 2
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox3.Vmc = 0
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(440, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Date To"
        Me.Label16.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(216, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Date From"
        Me.Label3.TextAlign = Nothing
        '
        'frmRetailMasterSetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmRetailMasterSetup"
        Me.Text = "Master Product Setup"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.btnSearch, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbBasic.ResumeLayout(False)
        Me.tbBasic.PerformLayout()
        Me.tbMatrix.ResumeLayout(False)
        Me.tbMatrix.PerformLayout()
        Me.tabSalesReport.ResumeLayout(False)
        Me.tabSalesReport.PerformLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents txtSubCategory As DorleVo.DmsLookup
    Friend WithEvents txtCategory As DorleVo.DmsLookup
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tbBasic As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbMatrix As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Matrix As DorleVo.DmsLabel
    Friend WithEvents DmsLookup4 As DorleVo.DmsLookup
    Friend WithEvents lblMatrixDesc1 As DorleVo.DmsLabel
    Friend WithEvents lblMatrixDesc2 As DorleVo.DmsLabel
    Friend WithEvents lblMatrixDesc3 As DorleVo.DmsLabel
    Friend WithEvents lblMatrixDesc4 As DorleVo.DmsLabel
    Friend WithEvents tblMatrix1 As DorleVo.DmsTable
    Friend WithEvents tblMatrix2 As DorleVo.DmsTable
    Friend WithEvents tblMatrix3 As DorleVo.DmsTable
    Friend WithEvents tblMatrix4 As DorleVo.DmsTable
    Friend WithEvents rptMatrix As DorleVo.DmsReport
    Friend WithEvents btnAdd1 As DorleVo.DmsButton
    Friend WithEvents btnAdd2 As DorleVo.DmsButton
    Friend WithEvents btnAdd3 As DorleVo.DmsButton
    Friend WithEvents btnAdd4 As DorleVo.DmsButton
    Friend WithEvents btnCreateMatrix As DorleVo.DmsButton
    Friend WithEvents tabSalesReport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup5 As DorleVo.DmsLookup
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents rptSales As DorleVo.DmsReport
End Class
