Imports DorleVo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddUsedVehicle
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

    Friend WithEvents lblBoatName As DmsLabel
    Friend WithEvents dmsTxtBoatName As DmsTextBox
    Friend WithEvents DmsTextBox1 As DmsTextBox
    Friend WithEvents DmsLabel1 As DmsLabel
    Friend WithEvents DmsTextBox6 As DmsTextBox
    Friend WithEvents DmsLabel2 As DmsLabel
    Friend WithEvents DmsTextBox7 As DmsTextBox
    Friend WithEvents DmsLabel3 As DmsLabel
    Friend WithEvents DmsLookup2 As DmsLookup
    Friend WithEvents DmsLabel4 As DmsLabel
    Friend WithEvents QualaVelType1 As DorleVo.QualaVelType
    Friend WithEvents tbClassCode As DmsTextBox
    Friend WithEvents DmsLabel5 As DmsLabel
    Friend WithEvents cbCapLookup As DmsCheckBox
    Friend WithEvents btnImportFromDocument As DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents btnCreate As DorleVo.DmsButton
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents txtModel As DorleVo.DmsModel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents btnHpi As DorleVo.DmsButton
    Friend WithEvents txtRegNo As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents txtVatStatus As DorleVo.DmsLookup
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddUsedVehicle))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.txtRegNo = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.txtModel = New DorleVo.DmsModel()
        Me.DmsTable1 = New DorleVo.DmsTable()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.btnCreate = New DorleVo.DmsButton()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.txtVatStatus = New DorleVo.DmsLookup()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.btnHpi = New DorleVo.DmsButton()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.lblBoatName = New DorleVo.DmsLabel()
        Me.dmsTxtBoatName = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.QualaVelType1 = New DorleVo.QualaVelType()
        Me.tbClassCode = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.cbCapLookup = New DorleVo.DmsCheckBox()
        Me.btnImportFromDocument = New DorleVo.DmsButton()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbCapLookup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(12, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Registration No"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(12, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(12, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Specification"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(12, 177)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Colour"
        Me.Label4.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(12, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Purchased By"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(12, 305)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Date Due In"
        Me.Label6.TextAlign = Nothing
        '
        'txtRegNo
        '
        Me.txtRegNo.AIPrompt = ""
        Me.txtRegNo.Amc = 1
        Me.txtRegNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegNo.Appearance.Options.UseFont = True
        Me.txtRegNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRegNo.DmsDataControl = Nothing
        Me.txtRegNo.HintText = ""
        Me.txtRegNo.IsModified = False
        Me.txtRegNo.IsSage = False
        Me.txtRegNo.Location = New System.Drawing.Point(124, 39)
        Me.txtRegNo.MultiLine = False
        Me.txtRegNo.MultiLineSeperator = "ü"
        Me.txtRegNo.Name = "txtRegNo"
        Me.txtRegNo.Padding = New System.Windows.Forms.Padding(1)
        Me.txtRegNo.Password = False
        Me.txtRegNo.ReadOnly = False
        Me.txtRegNo.RecordName = "tmpVehicle"
        Me.txtRegNo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRegNo.SelectionStart = 0
        Me.txtRegNo.Size = New System.Drawing.Size(158, 24)
        Me.txtRegNo.Svmc = 0
        Me.txtRegNo.TabIndex = 1
        Me.txtRegNo.Type = DorleVo.DmsTextBox.DataType.DMSREGNO
        Me.txtRegNo.Vmc = 0
        Me.txtRegNo.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 4
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(124, 177)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "tmpVehicle"
        Me.DmsTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(158, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 4
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.DMSNONE
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'txtModel
        '
        Me.txtModel.Amc = 2
        Me.txtModel.BackColor = System.Drawing.Color.Transparent
        Me.txtModel.Boat = False
        Me.txtModel.Caravan = False
        Me.txtModel.DmsDataControl = Nothing
        Me.txtModel.Location = New System.Drawing.Point(124, 68)
        Me.txtModel.MultiValued = False
        Me.txtModel.Name = "txtModel"
        Me.txtModel.PriceListOnly = False
        Me.txtModel.ReadOnly = False
        Me.txtModel.RecordName = "tmpVehicle"
        Me.txtModel.Size = New System.Drawing.Size(440, 24)
        Me.txtModel.Svmc = 0
        Me.txtModel.TabIndex = 2
        Me.txtModel.VehicleType = Nothing
        Me.txtModel.ViewOnly = False
        Me.txtModel.Vmc = 0
        '
        'DmsTable1
        '
        Me.DmsTable1.AllowManualSort = False
        Me.DmsTable1.AllowMultiSelect = False
        Me.DmsTable1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTable1.Appearance.Options.UseFont = True
        Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable1.CacheResults = False
        Me.DmsTable1.Checked = False
        Me.DmsTable1.Cols = 0
        Me.DmsTable1.ColumnAutoSize = True
        Me.DmsTable1.DmsDataControl = Nothing
        Me.DmsTable1.Location = New System.Drawing.Point(124, 97)
        Me.DmsTable1.Name = "DmsTable1"
        Me.DmsTable1.NoRefresh = False
        Me.DmsTable1.Size = New System.Drawing.Size(358, 72)
        Me.DmsTable1.TabIndex = 3
        Me.DmsTable1.TableStyle = DorleVo.DmsTable.Style.ListStyle
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 5
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = True
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "tmpVehicle"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(124, 209)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "6"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(158, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 5
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 7
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(124, 305)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "tmpVehicle"
        Me.DmsTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(158, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 7
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.DMSDATENULL
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'btnCreate
        '
        Me.btnCreate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCreate.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnCreate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCreate.Appearance.Options.UseBackColor = True
        Me.btnCreate.Appearance.Options.UseBorderColor = True
        Me.btnCreate.Appearance.Options.UseFont = True
        Me.btnCreate.Appearance.Options.UseForeColor = True
        Me.btnCreate.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnCreate.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnCreate.AppearanceHovered.Options.UseBackColor = True
        Me.btnCreate.AppearanceHovered.Options.UseForeColor = True
        Me.btnCreate.DefaultButton = True
        Me.btnCreate.DmsDataControl = Nothing
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreate.Location = New System.Drawing.Point(459, 638)
        Me.btnCreate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(103, 37)
        Me.btnCreate.TabIndex = 8
        Me.btnCreate.Text = "Create"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(12, 241)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Supplier"
        Me.Label7.TextAlign = Nothing
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 6
        Me.DmsAccountList1.DepartmentUsage = "ALL"
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(124, 241)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "tmpVehicle"
        Me.DmsAccountList1.Size = New System.Drawing.Size(238, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 6
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.DMS_ACCOUNT_SUPPLIER
        Me.DmsAccountList1.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 8
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(124, 337)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "tmpVehicle"
        Me.DmsTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(158, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 15
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.DMSAMOUNT
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(12, 337)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Purchase Price"
        Me.Label8.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(12, 404)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Vat Status"
        Me.Label9.TextAlign = Nothing
        '
        'txtVatStatus
        '
        Me.txtVatStatus.AllowCreate = False
        Me.txtVatStatus.Amc = 9
        Me.txtVatStatus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVatStatus.Appearance.Options.UseFont = True
        Me.txtVatStatus.CacheResults = False
        Me.txtVatStatus.DefaultValue = "1"
        Me.txtVatStatus.Description = New String() {"Non Qualifying (Margin Vehicle)", "Qualifying Vehicle", "Commercial Vehicle"}
        Me.txtVatStatus.DmsDataControl = Nothing
        Me.txtVatStatus.DmsRecordName = "tmpVehicle"
        Me.txtVatStatus.IsCompany = False
        Me.txtVatStatus.Location = New System.Drawing.Point(124, 401)
        Me.txtVatStatus.LookupAmc = "0"
        Me.txtVatStatus.LookupData = ""
        Me.txtVatStatus.LookupFileName = "PROFILE.TABLES"
        Me.txtVatStatus.LookupItemName = Nothing
        Me.txtVatStatus.Name = "txtVatStatus"
        Me.txtVatStatus.Size = New System.Drawing.Size(158, 24)
        Me.txtVatStatus.Svmc = 0
        Me.txtVatStatus.TabIndex = 17
        Me.txtVatStatus.Value = New String() {"1", "2", "3"}
        Me.txtVatStatus.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 10
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(124, 432)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "tmpVehicle"
        Me.DmsTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(158, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 19
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.DMSAMOUNT
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(12, 432)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Sale Price"
        Me.Label10.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 11
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(384, 601)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Display Created Vehicle Record"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "tmpVehicle"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(178, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 20
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'Label11
        '
        Me.Label11.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Appearance.Options.UseForeColor = True
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(296, 344)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(163, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "(Exclusive of VAT if Qualifying or )"
        Me.Label11.TextAlign = Nothing
        '
        'Label12
        '
        Me.Label12.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Appearance.Options.UseForeColor = True
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(296, 436)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "(On the road price)"
        Me.Label12.TextAlign = Nothing
        '
        'btnHpi
        '
        Me.btnHpi.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnHpi.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHpi.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnHpi.Appearance.Options.UseBackColor = True
        Me.btnHpi.Appearance.Options.UseFont = True
        Me.btnHpi.Appearance.Options.UseForeColor = True
        Me.btnHpi.DefaultButton = False
        Me.btnHpi.DmsDataControl = Nothing
        Me.btnHpi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHpi.Location = New System.Drawing.Point(288, 39)
        Me.btnHpi.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnHpi.Name = "btnHpi"
        Me.btnHpi.Size = New System.Drawing.Size(74, 23)
        Me.btnHpi.TabIndex = 23
        Me.btnHpi.Text = "VRM"
        Me.btnHpi.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(12, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Vehicle Type"
        Me.Label13.TextAlign = Nothing
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 13
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(215, 601)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Add to Web Site ?"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "tmpVehicle"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(124, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 27
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'lblBoatName
        '
        Me.lblBoatName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBoatName.ImageAlign = Nothing
        Me.lblBoatName.Location = New System.Drawing.Point(13, 560)
        Me.lblBoatName.Name = "lblBoatName"
        Me.lblBoatName.Size = New System.Drawing.Size(52, 13)
        Me.lblBoatName.TabIndex = 132
        Me.lblBoatName.Text = "Boat Name"
        Me.lblBoatName.TextAlign = "MiddleRight"
        Me.lblBoatName.Visible = False
        '
        'dmsTxtBoatName
        '
        Me.dmsTxtBoatName.AIPrompt = ""
        Me.dmsTxtBoatName.Amc = 14
        Me.dmsTxtBoatName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtBoatName.Appearance.Options.UseFont = True
        Me.dmsTxtBoatName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtBoatName.DmsDataControl = Nothing
        Me.dmsTxtBoatName.HintText = ""
        Me.dmsTxtBoatName.IsModified = False
        Me.dmsTxtBoatName.IsSage = False
        Me.dmsTxtBoatName.Location = New System.Drawing.Point(124, 560)
        Me.dmsTxtBoatName.MultiLine = False
        Me.dmsTxtBoatName.MultiLineSeperator = "ü"
        Me.dmsTxtBoatName.Name = "dmsTxtBoatName"
        Me.dmsTxtBoatName.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtBoatName.Password = False
        Me.dmsTxtBoatName.ReadOnly = False
        Me.dmsTxtBoatName.RecordName = "tmpVehicle"
        Me.dmsTxtBoatName.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dmsTxtBoatName.SelectionStart = 0
        Me.dmsTxtBoatName.Size = New System.Drawing.Size(158, 24)
        Me.dmsTxtBoatName.Svmc = 0
        Me.dmsTxtBoatName.TabIndex = 131
        Me.dmsTxtBoatName.Type = DorleVo.DmsTextBox.DataType.DMSREGNO
        Me.dmsTxtBoatName.Visible = False
        Me.dmsTxtBoatName.Vmc = 0
        Me.dmsTxtBoatName.WordWrap = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 14
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(124, 528)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "tmpVehicle"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(158, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 134
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DMSALPHA
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(13, 531)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(34, 13)
        Me.DmsLabel1.TabIndex = 133
        Me.DmsLabel1.Text = "CAP ID"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 15
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(124, 368)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "tmpVehicle"
        Me.DmsTextBox6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(158, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 136
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.DMSAMOUNT
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(12, 365)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(85, 26)
        Me.DmsLabel2.TabIndex = 135
        Me.DmsLabel2.Text = "Purchase Price (inc VAT)"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 16
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(124, 464)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "tmpVehicle"
        Me.DmsTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(158, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 138
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.DMSALPHA
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(12, 467)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(36, 13)
        Me.DmsLabel3.TabIndex = 137
        Me.DmsLabel3.Text = "Mileage"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = True
        Me.DmsLookup2.Amc = 17
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = True
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "tmpVehicle"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(124, 271)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "VEHICLE.SOURCE.OF.SUPPLY"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(193, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 139
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(12, 271)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(81, 13)
        Me.DmsLabel4.TabIndex = 140
        Me.DmsLabel4.Text = "Source of Supply"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'QualaVelType1
        '
        Me.QualaVelType1.allowAll = False
        Me.QualaVelType1.Amc = 12
        Me.QualaVelType1.BackColor = System.Drawing.Color.Transparent
        Me.QualaVelType1.DefaultValue = "0"
        Me.QualaVelType1.DmsDataControl = Nothing
        Me.QualaVelType1.DmsRecordName = "tmpVehicle"
        Me.QualaVelType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualaVelType1.Location = New System.Drawing.Point(124, 8)
        Me.QualaVelType1.Name = "QualaVelType1"
        Me.QualaVelType1.Size = New System.Drawing.Size(158, 24)
        Me.QualaVelType1.Svmc = 0
        Me.QualaVelType1.TabIndex = 141
        Me.QualaVelType1.Vmc = 0
        '
        'tbClassCode
        '
        Me.tbClassCode.AIPrompt = ""
        Me.tbClassCode.Amc = 18
        Me.tbClassCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbClassCode.Appearance.Options.UseFont = True
        Me.tbClassCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbClassCode.DmsDataControl = Nothing
        Me.tbClassCode.HintText = ""
        Me.tbClassCode.IsModified = False
        Me.tbClassCode.IsSage = False
        Me.tbClassCode.Location = New System.Drawing.Point(124, 496)
        Me.tbClassCode.MultiLine = False
        Me.tbClassCode.MultiLineSeperator = "ü"
        Me.tbClassCode.Name = "tbClassCode"
        Me.tbClassCode.Padding = New System.Windows.Forms.Padding(1)
        Me.tbClassCode.Password = False
        Me.tbClassCode.ReadOnly = False
        Me.tbClassCode.RecordName = "tmpVehicle"
        Me.tbClassCode.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.tbClassCode.SelectionStart = 0
        Me.tbClassCode.Size = New System.Drawing.Size(158, 24)
        Me.tbClassCode.Svmc = 0
        Me.tbClassCode.TabIndex = 143
        Me.tbClassCode.Type = DorleVo.DmsTextBox.DataType.DMSNONE
        Me.tbClassCode.Vmc = 0
        Me.tbClassCode.WordWrap = False
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(12, 503)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel5.TabIndex = 142
        Me.DmsLabel5.Text = "Class Code"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'cbCapLookup
        '
        Me.cbCapLookup.Amc = 19
        Me.cbCapLookup.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbCapLookup.DmsDataControl = Nothing
        Me.cbCapLookup.enabled = True
        Me.cbCapLookup.FlatStyle = "Flat"
        Me.cbCapLookup.Location = New System.Drawing.Point(13, 601)
        Me.cbCapLookup.Name = "cbCapLookup"
        Me.cbCapLookup.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCapLookup.Properties.Appearance.Options.UseFont = True
        Me.cbCapLookup.Properties.Caption = "Perform CAP Valuation"
        Me.cbCapLookup.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbCapLookup.RecordName = "tmpVehicle"
        Me.cbCapLookup.Size = New System.Drawing.Size(147, 19)
        Me.cbCapLookup.Svmc = 0
        Me.cbCapLookup.TabIndex = 144
        Me.cbCapLookup.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.cbCapLookup.TextImageRelation = Nothing
        Me.cbCapLookup.UseVisualStyleBackColor = False
        Me.cbCapLookup.Vmc = 0
        '
        'btnImportFromDocument
        '
        Me.btnImportFromDocument.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImportFromDocument.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnImportFromDocument.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnImportFromDocument.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnImportFromDocument.Appearance.Options.UseBackColor = True
        Me.btnImportFromDocument.Appearance.Options.UseBorderColor = True
        Me.btnImportFromDocument.Appearance.Options.UseForeColor = True
        Me.btnImportFromDocument.Appearance.Options.UseTextOptions = True
        Me.btnImportFromDocument.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnImportFromDocument.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnImportFromDocument.AppearanceHovered.Options.UseBackColor = True
        Me.btnImportFromDocument.AppearanceHovered.Options.UseForeColor = True
        Me.btnImportFromDocument.DefaultButton = False
        Me.btnImportFromDocument.DmsDataControl = Nothing
        Me.btnImportFromDocument.Location = New System.Drawing.Point(430, 11)
        Me.btnImportFromDocument.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnImportFromDocument.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnImportFromDocument.Name = "btnImportFromDocument"
        Me.btnImportFromDocument.Size = New System.Drawing.Size(128, 31)
        Me.btnImportFromDocument.TabIndex = 145
        Me.btnImportFromDocument.Text = "Import From Document"
        Me.btnImportFromDocument.UseVisualStyleBackColor = False
        Me.btnImportFromDocument.Visible = False
        '
        'frmAddUsedVehicle
        '
        Me.AcceptButton = Me.btnCreate
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(574, 687)
        Me.Controls.Add(Me.btnImportFromDocument)
        Me.Controls.Add(Me.cbCapLookup)
        Me.Controls.Add(Me.tbClassCode)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.QualaVelType1)
        Me.Controls.Add(Me.DmsLookup2)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsTextBox7)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.lblBoatName)
        Me.Controls.Add(Me.dmsTxtBoatName)
        Me.Controls.Add(Me.DmsCheckBox2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnHpi)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtVatStatus)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.DmsTable1)
        Me.Controls.Add(Me.txtModel)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.txtRegNo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmAddUsedVehicle.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmAddUsedVehicle.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmAddUsedVehicle"
        Me.Text = "Add Used Vehicle [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.txtRegNo, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.txtModel, 0)
        Me.Controls.SetChildIndex(Me.DmsTable1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.btnCreate, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList1, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.txtVatStatus, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.btnHpi, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox2, 0)
        Me.Controls.SetChildIndex(Me.dmsTxtBoatName, 0)
        Me.Controls.SetChildIndex(Me.lblBoatName, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox7, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup2, 0)
        Me.Controls.SetChildIndex(Me.QualaVelType1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.tbClassCode, 0)
        Me.Controls.SetChildIndex(Me.cbCapLookup, 0)
        Me.Controls.SetChildIndex(Me.btnImportFromDocument, 0)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbCapLookup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
