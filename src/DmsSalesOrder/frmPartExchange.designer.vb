<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartExchange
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartExchange))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.txtRegDate = New DorleVo.DmsTextBox()
        Me.txtMileage = New DorleVo.DmsTextBox()
        Me.txtMotExpiry = New DorleVo.DmsTextBox()
        Me.txtColour = New DorleVo.DmsTextBox()
        Me.txtVat = New System.Windows.Forms.ComboBox()
        Me.txtRefurbCost = New DorleVo.DmsTextBox()
        Me.txtSiv = New DorleVo.DmsTextBox()
        Me.txtCustomerPrice = New DorleVo.DmsTextBox()
        Me.btnConfirm = New DorleVo.DmsButton()
        Me.txtVehicle = New DorleVo.DmsModel()
        Me.txtFinanceCo = New DorleVo.DmsTextBox()
        Me.txtSettlementValue = New DorleVo.DmsTextBox()
        Me.txtAgreementNo = New DorleVo.DmsTextBox()
        Me.txtRegNo = New DorleVo.DmsTextBox()
        Me.btnHpi = New DorleVo.DmsButton()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label999 = New DorleVo.DmsLabel()
        Me.txtVatStatus2 = New DorleVo.DmsLookup()
        Me.txtType = New DorleVo.QualaVelType()
        Me.btnRecallAppraisal = New DorleVo.DmsButton()
        Me.txtPxUnderWritingNotes = New DorleVo.DmsTextBox()
        Me.btnProvenanceCheck = New DorleVo.DmsButton()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.GroupBox5 = New DorleVo.DmsGroupControl()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.btnGetGlassesValuation = New DorleVo.DmsButton()
        Me.txtGlassesAdjusted = New DorleVo.DmsTextBox()
        Me.GroupBox4 = New DorleVo.DmsGroupControl()
        Me.tblCapVal = New DorleVo.DmsTable()
        Me.btnCapValuation = New DorleVo.DmsButton()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.lblBoatName = New DorleVo.DmsLabel()
        Me.dmsTxtBoatName = New DorleVo.DmsTextBox()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Reg. No"
        Me.Label1.TextAlign = Nothing
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 336)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Customer PX Allowance"
        Me.Label3.TextAlign = Nothing
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 304)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Stand In Value"
        Me.Label4.TextAlign = Nothing
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 272)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Reconditioning Cost"
        Me.Label5.TextAlign = Nothing
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(506, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Vattable Status"
        Me.Label6.TextAlign = Nothing
        Me.Label6.Visible = False
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Colour"
        Me.Label7.TextAlign = Nothing
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "MOT Expiry"
        Me.Label8.TextAlign = Nothing
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(8, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Mileage"
        Me.Label9.TextAlign = Nothing
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(8, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Reg Date"
        Me.Label10.TextAlign = Nothing
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(8, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Vehicle"
        Me.Label11.TextAlign = Nothing
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(16, 89)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Agreement Ref"
        Me.Label12.TextAlign = Nothing
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(16, 61)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Settlement Value"
        Me.Label13.TextAlign = Nothing
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(16, 34)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Finance Co"
        Me.Label14.TextAlign = Nothing
        Me.txtRegDate.Amc = 23
        Me.txtRegDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegDate.Appearance.Options.UseFont = True
        Me.txtRegDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRegDate.DmsDataControl = Nothing
        Me.txtRegDate.IsModified = False
        Me.txtRegDate.IsSage = False
        Me.txtRegDate.Location = New System.Drawing.Point(144, 112)
        Me.txtRegDate.MultiLine = False
        Me.txtRegDate.MultiLineSeperator = "ü"
        Me.txtRegDate.Name = "txtRegDate"
        Me.txtRegDate.Password = False
        Me.txtRegDate.RecordName = "SalesOrder"
        Me.txtRegDate.SelectionStart = 0
        Me.txtRegDate.Size = New System.Drawing.Size(104, 24)
        Me.txtRegDate.Svmc = 22
        Me.txtRegDate.TabIndex = 3
        Me.txtRegDate.Type = DorleVo.DmsTextBox.DataType.Date
        Me.txtRegDate.Vmc = 1
        Me.txtMileage.Amc = 23
        Me.txtMileage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMileage.Appearance.Options.UseFont = True
        Me.txtMileage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMileage.DmsDataControl = Nothing
        Me.txtMileage.IsModified = False
        Me.txtMileage.IsSage = False
        Me.txtMileage.Location = New System.Drawing.Point(144, 144)
        Me.txtMileage.MultiLine = False
        Me.txtMileage.MultiLineSeperator = "ü"
        Me.txtMileage.Name = "txtMileage"
        Me.txtMileage.Password = False
        Me.txtMileage.RecordName = "SalesOrder"
        Me.txtMileage.SelectionStart = 0
        Me.txtMileage.Size = New System.Drawing.Size(104, 24)
        Me.txtMileage.Svmc = 14
        Me.txtMileage.TabIndex = 4
        Me.txtMileage.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtMileage.Vmc = 1
        Me.txtMotExpiry.Amc = 23
        Me.txtMotExpiry.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMotExpiry.Appearance.Options.UseFont = True
        Me.txtMotExpiry.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMotExpiry.DmsDataControl = Nothing
        Me.txtMotExpiry.IsModified = False
        Me.txtMotExpiry.IsSage = False
        Me.txtMotExpiry.Location = New System.Drawing.Point(144, 176)
        Me.txtMotExpiry.MultiLine = False
        Me.txtMotExpiry.MultiLineSeperator = "ü"
        Me.txtMotExpiry.Name = "txtMotExpiry"
        Me.txtMotExpiry.Password = False
        Me.txtMotExpiry.RecordName = "SalesOrder"
        Me.txtMotExpiry.SelectionStart = 0
        Me.txtMotExpiry.Size = New System.Drawing.Size(104, 24)
        Me.txtMotExpiry.Svmc = 15
        Me.txtMotExpiry.TabIndex = 5
        Me.txtMotExpiry.Type = DorleVo.DmsTextBox.DataType.Date
        Me.txtMotExpiry.Vmc = 1
        Me.txtColour.Amc = 23
        Me.txtColour.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColour.Appearance.Options.UseFont = True
        Me.txtColour.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtColour.DmsDataControl = Nothing
        Me.txtColour.IsModified = False
        Me.txtColour.IsSage = False
        Me.txtColour.Location = New System.Drawing.Point(144, 208)
        Me.txtColour.MultiLine = False
        Me.txtColour.MultiLineSeperator = "ü"
        Me.txtColour.Name = "txtColour"
        Me.txtColour.Password = False
        Me.txtColour.RecordName = "SalesOrder"
        Me.txtColour.SelectionStart = 0
        Me.txtColour.Size = New System.Drawing.Size(216, 24)
        Me.txtColour.Svmc = 25
        Me.txtColour.TabIndex = 6
        Me.txtColour.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtColour.Vmc = 1
        Me.txtVat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtVat.Items.AddRange(New Object() {"Car (Non Qualifying)", "Commercial (Non Vat Registered)", "Commercial (VAT Registered)", "Qualifying Vehicle"})
        Me.txtVat.Location = New System.Drawing.Point(635, 112)
        Me.txtVat.Name = "txtVat"
        Me.txtVat.Size = New System.Drawing.Size(160, 21)
        Me.txtVat.TabIndex = 7
        Me.txtVat.Visible = False
        Me.txtRefurbCost.Amc = 23
        Me.txtRefurbCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRefurbCost.Appearance.Options.UseFont = True
        Me.txtRefurbCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRefurbCost.DmsDataControl = Nothing
        Me.txtRefurbCost.IsModified = False
        Me.txtRefurbCost.IsSage = False
        Me.txtRefurbCost.Location = New System.Drawing.Point(144, 272)
        Me.txtRefurbCost.MultiLine = False
        Me.txtRefurbCost.MultiLineSeperator = "ü"
        Me.txtRefurbCost.Name = "txtRefurbCost"
        Me.txtRefurbCost.Password = False
        Me.txtRefurbCost.RecordName = "SalesOrder"
        Me.txtRefurbCost.SelectionStart = 0
        Me.txtRefurbCost.Size = New System.Drawing.Size(104, 24)
        Me.txtRefurbCost.Svmc = 12
        Me.txtRefurbCost.TabIndex = 8
        Me.txtRefurbCost.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtRefurbCost.Vmc = 1
        Me.txtSiv.Amc = 20
        Me.txtSiv.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiv.Appearance.Options.UseFont = True
        Me.txtSiv.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSiv.DmsDataControl = Nothing
        Me.txtSiv.IsModified = False
        Me.txtSiv.IsSage = False
        Me.txtSiv.Location = New System.Drawing.Point(144, 304)
        Me.txtSiv.MultiLine = False
        Me.txtSiv.MultiLineSeperator = "ü"
        Me.txtSiv.Name = "txtSiv"
        Me.txtSiv.Password = False
        Me.txtSiv.RecordName = "SalesOrder"
        Me.txtSiv.SelectionStart = 0
        Me.txtSiv.Size = New System.Drawing.Size(104, 24)
        Me.txtSiv.Svmc = 1
        Me.txtSiv.TabIndex = 9
        Me.txtSiv.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtSiv.Vmc = 1
        Me.txtCustomerPrice.Amc = 23
        Me.txtCustomerPrice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerPrice.Appearance.Options.UseFont = True
        Me.txtCustomerPrice.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCustomerPrice.DmsDataControl = Nothing
        Me.txtCustomerPrice.IsModified = False
        Me.txtCustomerPrice.IsSage = False
        Me.txtCustomerPrice.Location = New System.Drawing.Point(144, 336)
        Me.txtCustomerPrice.MultiLine = False
        Me.txtCustomerPrice.MultiLineSeperator = "ü"
        Me.txtCustomerPrice.Name = "txtCustomerPrice"
        Me.txtCustomerPrice.Password = False
        Me.txtCustomerPrice.RecordName = "SalesOrder"
        Me.txtCustomerPrice.SelectionStart = 0
        Me.txtCustomerPrice.Size = New System.Drawing.Size(104, 24)
        Me.txtCustomerPrice.Svmc = 20
        Me.txtCustomerPrice.TabIndex = 10
        Me.txtCustomerPrice.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtCustomerPrice.Vmc = 1
        Me.btnConfirm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirm.Appearance.Options.UseFont = True
        Me.btnConfirm.DefaultButton = True
        Me.btnConfirm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirm.Location = New System.Drawing.Point(714, 650)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(101, 29)
        Me.btnConfirm.TabIndex = 11
        Me.btnConfirm.Text = "&Confirm"
        Me.btnConfirm.UseVisualStyleBackColor = False
        Me.txtVehicle.Amc = 23
        Me.txtVehicle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVehicle.BackColor = System.Drawing.Color.Transparent
        Me.txtVehicle.Boat = False
        Me.txtVehicle.Caravan = False
        Me.txtVehicle.DmsDataControl = Nothing
        Me.txtVehicle.Location = New System.Drawing.Point(144, 79)
        Me.txtVehicle.MultiValued = False
        Me.txtVehicle.Name = "txtVehicle"
        Me.txtVehicle.PriceListOnly = False
        Me.txtVehicle.ReadOnly = False
        Me.txtVehicle.RecordName = "SalesOrder"
        Me.txtVehicle.Size = New System.Drawing.Size(651, 24)
        Me.txtVehicle.Svmc = 4
        Me.txtVehicle.TabIndex = 2
        Me.txtVehicle.VehicleType = Nothing
        Me.txtVehicle.ViewOnly = False
        Me.txtVehicle.Vmc = 1
        Me.txtFinanceCo.Amc = 23
        Me.txtFinanceCo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinanceCo.Appearance.Options.UseFont = True
        Me.txtFinanceCo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFinanceCo.DmsDataControl = Nothing
        Me.txtFinanceCo.IsModified = False
        Me.txtFinanceCo.IsSage = False
        Me.txtFinanceCo.Location = New System.Drawing.Point(120, 26)
        Me.txtFinanceCo.MultiLine = False
        Me.txtFinanceCo.MultiLineSeperator = "ü"
        Me.txtFinanceCo.Name = "txtFinanceCo"
        Me.txtFinanceCo.Password = False
        Me.txtFinanceCo.RecordName = "SalesOrder"
        Me.txtFinanceCo.SelectionStart = 0
        Me.txtFinanceCo.Size = New System.Drawing.Size(168, 24)
        Me.txtFinanceCo.Svmc = 7
        Me.txtFinanceCo.TabIndex = 16
        Me.txtFinanceCo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtFinanceCo.Vmc = 1
        Me.txtSettlementValue.Amc = 23
        Me.txtSettlementValue.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSettlementValue.Appearance.Options.UseFont = True
        Me.txtSettlementValue.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSettlementValue.DmsDataControl = Nothing
        Me.txtSettlementValue.IsModified = False
        Me.txtSettlementValue.IsSage = False
        Me.txtSettlementValue.Location = New System.Drawing.Point(120, 55)
        Me.txtSettlementValue.MultiLine = False
        Me.txtSettlementValue.MultiLineSeperator = "ü"
        Me.txtSettlementValue.Name = "txtSettlementValue"
        Me.txtSettlementValue.Password = False
        Me.txtSettlementValue.RecordName = "SalesOrder"
        Me.txtSettlementValue.SelectionStart = 0
        Me.txtSettlementValue.Size = New System.Drawing.Size(88, 24)
        Me.txtSettlementValue.Svmc = 8
        Me.txtSettlementValue.TabIndex = 17
        Me.txtSettlementValue.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtSettlementValue.Vmc = 1
        Me.txtAgreementNo.Amc = 23
        Me.txtAgreementNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgreementNo.Appearance.Options.UseFont = True
        Me.txtAgreementNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAgreementNo.DmsDataControl = Nothing
        Me.txtAgreementNo.IsModified = False
        Me.txtAgreementNo.IsSage = False
        Me.txtAgreementNo.Location = New System.Drawing.Point(120, 84)
        Me.txtAgreementNo.MultiLine = False
        Me.txtAgreementNo.MultiLineSeperator = "ü"
        Me.txtAgreementNo.Name = "txtAgreementNo"
        Me.txtAgreementNo.Password = False
        Me.txtAgreementNo.RecordName = "SalesOrder"
        Me.txtAgreementNo.SelectionStart = 0
        Me.txtAgreementNo.Size = New System.Drawing.Size(168, 24)
        Me.txtAgreementNo.Svmc = 26
        Me.txtAgreementNo.TabIndex = 18
        Me.txtAgreementNo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtAgreementNo.Vmc = 1
        Me.txtRegNo.Amc = 23
        Me.txtRegNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegNo.Appearance.Options.UseFont = True
        Me.txtRegNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRegNo.DmsDataControl = Nothing
        Me.txtRegNo.IsModified = False
        Me.txtRegNo.IsSage = False
        Me.txtRegNo.Location = New System.Drawing.Point(144, 48)
        Me.txtRegNo.MultiLine = False
        Me.txtRegNo.MultiLineSeperator = "ü"
        Me.txtRegNo.Name = "txtRegNo"
        Me.txtRegNo.Password = False
        Me.txtRegNo.RecordName = "SalesOrder"
        Me.txtRegNo.SelectionStart = 0
        Me.txtRegNo.Size = New System.Drawing.Size(104, 24)
        Me.txtRegNo.Svmc = 3
        Me.txtRegNo.TabIndex = 2
        Me.txtRegNo.Type = DorleVo.DmsTextBox.DataType.UpperCase
        Me.txtRegNo.Vmc = 1
        Me.btnHpi.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHpi.Appearance.Options.UseFont = True
        Me.btnHpi.DefaultButton = False
        Me.btnHpi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHpi.Location = New System.Drawing.Point(272, 48)
        Me.btnHpi.Name = "btnHpi"
        Me.btnHpi.Size = New System.Drawing.Size(88, 23)
        Me.btnHpi.TabIndex = 100
        Me.btnHpi.Text = "VRM Check"
        Me.btnHpi.UseVisualStyleBackColor = False
        Me.btnHpi.Visible = False
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(8, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 101
        Me.Label15.Text = "Type"
        Me.Label15.TextAlign = Nothing
        Me.Label999.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label999.ImageAlign = Nothing
        Me.Label999.Location = New System.Drawing.Point(8, 240)
        Me.Label999.Name = "Label999"
        Me.Label999.Size = New System.Drawing.Size(50, 13)
        Me.Label999.TabIndex = 102
        Me.Label999.Text = "Vat Status"
        Me.Label999.TextAlign = Nothing
        Me.txtVatStatus2.Amc = 23
        Me.txtVatStatus2.DefaultValue = "0"
        Me.txtVatStatus2.Description = New String() {"Qualifying", "Margin"}
        Me.txtVatStatus2.DmsDataControl = Nothing
        Me.txtVatStatus2.DmsRecordName = "SalesOrder"
        Me.txtVatStatus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVatStatus2.IsCompany = False
        Me.txtVatStatus2.Location = New System.Drawing.Point(144, 240)
        Me.txtVatStatus2.LookupAmc = "0"
        Me.txtVatStatus2.LookupFileName = "PROFILE.TABLES"
        Me.txtVatStatus2.LookupItemName = Nothing
        Me.txtVatStatus2.Name = "txtVatStatus2"
        Me.txtVatStatus2.Size = New System.Drawing.Size(104, 24)
        Me.txtVatStatus2.Svmc = 28
        Me.txtVatStatus2.TabIndex = 104
        Me.txtVatStatus2.Value = New String() {"1", "0"}
        Me.txtVatStatus2.Vmc = 1
        Me.txtType.allowAll = False
        Me.txtType.Amc = 23
        Me.txtType.BackColor = System.Drawing.Color.Transparent
        Me.txtType.DefaultValue = "0"
        Me.txtType.DmsDataControl = Nothing
        Me.txtType.DmsRecordName = "SalesOrder"
        Me.txtType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtType.Location = New System.Drawing.Point(144, 16)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(104, 24)
        Me.txtType.Svmc = 27
        Me.txtType.TabIndex = 1
        Me.txtType.Vmc = 1
        Me.btnRecallAppraisal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecallAppraisal.Appearance.Options.UseFont = True
        Me.btnRecallAppraisal.DefaultButton = False
        Me.btnRecallAppraisal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecallAppraisal.Location = New System.Drawing.Point(272, 17)
        Me.btnRecallAppraisal.Name = "btnRecallAppraisal"
        Me.btnRecallAppraisal.Size = New System.Drawing.Size(88, 23)
        Me.btnRecallAppraisal.TabIndex = 106
        Me.btnRecallAppraisal.Text = "Recall Appraisal"
        Me.btnRecallAppraisal.UseVisualStyleBackColor = False
        Me.btnRecallAppraisal.Visible = False
        Me.txtPxUnderWritingNotes.Amc = 23
        Me.txtPxUnderWritingNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPxUnderWritingNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxUnderWritingNotes.Appearance.Options.UseFont = True
        Me.txtPxUnderWritingNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxUnderWritingNotes.DmsDataControl = Nothing
        Me.txtPxUnderWritingNotes.IsModified = False
        Me.txtPxUnderWritingNotes.IsSage = False
        Me.txtPxUnderWritingNotes.Location = New System.Drawing.Point(8, 24)
        Me.txtPxUnderWritingNotes.MultiLine = True
        Me.txtPxUnderWritingNotes.MultiLineSeperator = "~"
        Me.txtPxUnderWritingNotes.Name = "txtPxUnderWritingNotes"
        Me.txtPxUnderWritingNotes.Password = False
        Me.txtPxUnderWritingNotes.RecordName = "SalesOrder"
        Me.txtPxUnderWritingNotes.SelectionStart = 0
        Me.txtPxUnderWritingNotes.Size = New System.Drawing.Size(787, 59)
        Me.txtPxUnderWritingNotes.Svmc = 32
        Me.txtPxUnderWritingNotes.TabIndex = 108
        Me.txtPxUnderWritingNotes.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtPxUnderWritingNotes.Vmc = 1
        Me.btnProvenanceCheck.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProvenanceCheck.Appearance.Options.UseFont = True
        Me.btnProvenanceCheck.DefaultButton = False
        Me.btnProvenanceCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProvenanceCheck.Location = New System.Drawing.Point(386, 121)
        Me.btnProvenanceCheck.Name = "btnProvenanceCheck"
        Me.btnProvenanceCheck.Size = New System.Drawing.Size(96, 25)
        Me.btnProvenanceCheck.TabIndex = 115
        Me.btnProvenanceCheck.Text = "Provenance"
        Me.btnProvenanceCheck.UseVisualStyleBackColor = False
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.btnProvenanceCheck)
        Me.GroupBox1.Location = New System.Drawing.Point(328, 371)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(490, 158)
        Me.GroupBox1.TabIndex = 120
        Me.GroupBox1.Text = "Valuation and Provenance"
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox5.Controls.Add(Me.btnGetGlassesValuation)
        Me.GroupBox5.Controls.Add(Me.txtGlassesAdjusted)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 26)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(181, 89)
        Me.GroupBox5.TabIndex = 130
        Me.GroupBox5.Text = "Glasses Valuation"
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(6, 59)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 13)
        Me.Label18.TabIndex = 133
        Me.Label18.Text = "Trade"
        Me.Label18.TextAlign = Nothing
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(6, 28)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 13)
        Me.Label17.TabIndex = 132
        Me.Label17.Text = "Adjusted"
        Me.Label17.TextAlign = Nothing
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(60, 58)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Glasses"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 131
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.btnGetGlassesValuation.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetGlassesValuation.Appearance.Options.UseFont = True
        Me.btnGetGlassesValuation.DefaultButton = False
        Me.btnGetGlassesValuation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetGlassesValuation.Location = New System.Drawing.Point(128, 34)
        Me.btnGetGlassesValuation.Name = "btnGetGlassesValuation"
        Me.btnGetGlassesValuation.Size = New System.Drawing.Size(40, 23)
        Me.btnGetGlassesValuation.TabIndex = 130
        Me.btnGetGlassesValuation.Text = "Value"
        Me.btnGetGlassesValuation.UseVisualStyleBackColor = False
        Me.txtGlassesAdjusted.Amc = 1
        Me.txtGlassesAdjusted.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGlassesAdjusted.Appearance.Options.UseFont = True
        Me.txtGlassesAdjusted.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtGlassesAdjusted.DmsDataControl = Nothing
        Me.txtGlassesAdjusted.Enabled = False
        Me.txtGlassesAdjusted.IsModified = False
        Me.txtGlassesAdjusted.IsSage = False
        Me.txtGlassesAdjusted.Location = New System.Drawing.Point(60, 27)
        Me.txtGlassesAdjusted.MultiLine = False
        Me.txtGlassesAdjusted.MultiLineSeperator = "ü"
        Me.txtGlassesAdjusted.Name = "txtGlassesAdjusted"
        Me.txtGlassesAdjusted.Password = False
        Me.txtGlassesAdjusted.RecordName = "Glasses"
        Me.txtGlassesAdjusted.SelectionStart = 0
        Me.txtGlassesAdjusted.Size = New System.Drawing.Size(56, 24)
        Me.txtGlassesAdjusted.Svmc = 0
        Me.txtGlassesAdjusted.TabIndex = 129
        Me.txtGlassesAdjusted.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtGlassesAdjusted.Vmc = 0
        Me.GroupBox4.Controls.Add(Me.tblCapVal)
        Me.GroupBox4.Controls.Add(Me.btnCapValuation)
        Me.GroupBox4.Location = New System.Drawing.Point(198, 26)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(284, 89)
        Me.GroupBox4.TabIndex = 129
        Me.GroupBox4.Text = "CAP Valuation"
        Me.tblCapVal.AllowManualSort = False
        Me.tblCapVal.AllowMultiSelect = False
        Me.tblCapVal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblCapVal.Appearance.Options.UseFont = True
        Me.tblCapVal.Backcolor = System.Drawing.Color.Empty
        Me.tblCapVal.Checked = False
        Me.tblCapVal.Cols = 0
        Me.tblCapVal.ColumnAutoSize = True
        Me.tblCapVal.DmsDataControl = Nothing
        Me.tblCapVal.Location = New System.Drawing.Point(6, 27)
        Me.tblCapVal.Name = "tblCapVal"
        Me.tblCapVal.NoRefresh = False
        Me.tblCapVal.Size = New System.Drawing.Size(217, 55)
        Me.tblCapVal.TabIndex = 128
        Me.tblCapVal.TableStyle = DorleVo.DmsTable.Style.Grid
        Me.btnCapValuation.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCapValuation.Appearance.Options.UseFont = True
        Me.btnCapValuation.DefaultButton = False
        Me.btnCapValuation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCapValuation.Location = New System.Drawing.Point(229, 28)
        Me.btnCapValuation.Name = "btnCapValuation"
        Me.btnCapValuation.Size = New System.Drawing.Size(40, 23)
        Me.btnCapValuation.TabIndex = 127
        Me.btnCapValuation.Text = "Value"
        Me.btnCapValuation.UseVisualStyleBackColor = False
        Me.GroupBox2.Controls.Add(Me.txtFinanceCo)
        Me.GroupBox2.Controls.Add(Me.txtSettlementValue)
        Me.GroupBox2.Controls.Add(Me.txtAgreementNo)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 371)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(304, 158)
        Me.GroupBox2.TabIndex = 121
        Me.GroupBox2.Text = "Settlement"
        Me.GroupBox3.Controls.Add(Me.txtPxUnderWritingNotes)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 540)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(806, 91)
        Me.GroupBox3.TabIndex = 122
        Me.GroupBox3.Text = "Underwriting Notes"
        Me.lblBoatName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBoatName.ImageAlign = Nothing
        Me.lblBoatName.Location = New System.Drawing.Point(506, 144)
        Me.lblBoatName.Name = "lblBoatName"
        Me.lblBoatName.Size = New System.Drawing.Size(52, 13)
        Me.lblBoatName.TabIndex = 130
        Me.lblBoatName.Text = "Boat Name"
        Me.lblBoatName.TextAlign = "MiddleRight"
        Me.lblBoatName.Visible = False
        Me.dmsTxtBoatName.Amc = 23
        Me.dmsTxtBoatName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtBoatName.Appearance.Options.UseFont = True
        Me.dmsTxtBoatName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtBoatName.DmsDataControl = Nothing
        Me.dmsTxtBoatName.IsModified = False
        Me.dmsTxtBoatName.IsSage = False
        Me.dmsTxtBoatName.Location = New System.Drawing.Point(635, 144)
        Me.dmsTxtBoatName.MultiLine = False
        Me.dmsTxtBoatName.MultiLineSeperator = "ü"
        Me.dmsTxtBoatName.Name = "dmsTxtBoatName"
        Me.dmsTxtBoatName.Password = False
        Me.dmsTxtBoatName.RecordName = "SalesOrder"
        Me.dmsTxtBoatName.SelectionStart = 0
        Me.dmsTxtBoatName.Size = New System.Drawing.Size(160, 24)
        Me.dmsTxtBoatName.Svmc = 35
        Me.dmsTxtBoatName.TabIndex = 3
        Me.dmsTxtBoatName.Type = DorleVo.DmsTextBox.DataType.UpperCase
        Me.dmsTxtBoatName.Visible = False
        Me.dmsTxtBoatName.Vmc = 1
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(827, 691)
        Me.Controls.Add(Me.lblBoatName)
        Me.Controls.Add(Me.dmsTxtBoatName)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnRecallAppraisal)
        Me.Controls.Add(Me.txtType)
        Me.Controls.Add(Me.txtVatStatus2)
        Me.Controls.Add(Me.Label999)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.btnHpi)
        Me.Controls.Add(Me.txtRegNo)
        Me.Controls.Add(Me.txtVehicle)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.txtCustomerPrice)
        Me.Controls.Add(Me.txtSiv)
        Me.Controls.Add(Me.txtRefurbCost)
        Me.Controls.Add(Me.txtVat)
        Me.Controls.Add(Me.txtColour)
        Me.Controls.Add(Me.txtMotExpiry)
        Me.Controls.Add(Me.txtMileage)
        Me.Controls.Add(Me.txtRegDate)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPartExchange"
        Me.Text = "Part Exchange"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.txtRegDate, 0)
        Me.Controls.SetChildIndex(Me.txtMileage, 0)
        Me.Controls.SetChildIndex(Me.txtMotExpiry, 0)
        Me.Controls.SetChildIndex(Me.txtColour, 0)
        Me.Controls.SetChildIndex(Me.txtVat, 0)
        Me.Controls.SetChildIndex(Me.txtRefurbCost, 0)
        Me.Controls.SetChildIndex(Me.txtSiv, 0)
        Me.Controls.SetChildIndex(Me.txtCustomerPrice, 0)
        Me.Controls.SetChildIndex(Me.btnConfirm, 0)
        Me.Controls.SetChildIndex(Me.txtVehicle, 0)
        Me.Controls.SetChildIndex(Me.txtRegNo, 0)
        Me.Controls.SetChildIndex(Me.btnHpi, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.Label999, 0)
        Me.Controls.SetChildIndex(Me.txtVatStatus2, 0)
        Me.Controls.SetChildIndex(Me.txtType, 0)
        Me.Controls.SetChildIndex(Me.btnRecallAppraisal, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.dmsTxtBoatName, 0)
        Me.Controls.SetChildIndex(Me.lblBoatName, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents txtRegDate As DorleVo.DmsTextBox
    Friend WithEvents txtMileage As DorleVo.DmsTextBox
    Friend WithEvents txtVat As System.Windows.Forms.ComboBox
    Friend WithEvents txtRefurbCost As DorleVo.DmsTextBox
    Friend WithEvents txtSiv As DorleVo.DmsTextBox
    Friend WithEvents txtCustomerPrice As DorleVo.DmsTextBox
    Friend WithEvents btnConfirm As DorleVo.DmsButton
    Friend WithEvents txtVehicle As DorleVo.DmsModel
    Friend WithEvents txtFinanceCo As DorleVo.DmsTextBox
    Friend WithEvents txtSettlementValue As DorleVo.DmsTextBox
    Friend WithEvents txtAgreementNo As DorleVo.DmsTextBox
    Friend WithEvents txtRegNo As DorleVo.DmsTextBox
    Friend WithEvents btnHpi As DorleVo.DmsButton
    Friend WithEvents txtMotExpiry As DorleVo.DmsTextBox
    Friend WithEvents txtColour As DorleVo.DmsTextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label999 As DorleVo.DmsLabel
    Friend WithEvents txtVatStatus2 As DorleVo.DmsLookup
    Friend WithEvents txtType As DorleVo.QualaVelType
    Friend WithEvents btnRecallAppraisal As DorleVo.DmsButton
    Friend WithEvents txtPxUnderWritingNotes As DorleVo.DmsTextBox
    Friend WithEvents btnProvenanceCheck As DorleVo.DmsButton
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents GroupBox5 As DorleVo.DmsGroupControl
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnGetGlassesValuation As DorleVo.DmsButton
    Friend WithEvents txtGlassesAdjusted As DorleVo.DmsTextBox
    Friend WithEvents GroupBox4 As DorleVo.DmsGroupControl
    Friend WithEvents tblCapVal As DorleVo.DmsTable
    Friend WithEvents btnCapValuation As DorleVo.DmsButton
    Friend WithEvents lblBoatName As DorleVo.DmsLabel
    Friend WithEvents dmsTxtBoatName As DorleVo.DmsTextBox
    Friend WithEvents GroupBox3 As DorleVo.DmsGroupControl
End Class
