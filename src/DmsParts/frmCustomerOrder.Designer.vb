<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerOrder
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents btnConfirm As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents lblFranchise As DorleVo.DmsLabel
    Friend WithEvents txtRetailPrice As DorleVo.DmsTextBox
    Friend WithEvents lblOrderCat As DorleVo.DmsLabel
    Friend WithEvents lblExpectedCost As DorleVo.DmsLabel
    Friend WithEvents txtOrderCat As DorleVo.DmsLookup
    Friend WithEvents lblDateToOrder As DorleVo.DmsLabel
    Friend WithEvents txtExpectedCost As DorleVo.DmsTextBox
    Friend WithEvents txtDateToOrder As DorleVo.DmsTextBox
    Friend WithEvents txtAlreadyOnOrder As DorleVo.DmsCheckBox
    Friend WithEvents txtPneumatique As DorleVo.DmsTextBox
    Friend WithEvents lblPneumatique As DorleVo.DmsLabel
    Friend WithEvents txtRoue As DorleVo.DmsTextBox
    Friend WithEvents lblRoue As DorleVo.DmsLabel
    Friend WithEvents txtEmetteur As DorleVo.DmsTextBox
    Friend WithEvents lblEmetteur As DorleVo.DmsLabel
    Friend WithEvents txtNRE As DorleVo.DmsTextBox
    Friend WithEvents lblNRE As DorleVo.DmsLabel
    Friend WithEvents txtCle As DorleVo.DmsTextBox
    Friend WithEvents lblCle As DorleVo.DmsLabel
    Friend WithEvents txtVin As DorleVo.DmsTextBox
    Friend WithEvents lblVin As DorleVo.DmsLabel
    Friend WithEvents lblSecondCategory As DorleVo.DmsLabel
    Friend WithEvents ddlSecondCategory As DorleVo.DmsLookup
    Friend WithEvents txtNotes As DorleVo.DmsTextBox
    Friend WithEvents lblNotes As DorleVo.DmsLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerOrder))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.lblFranchise = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.lblOrderCat = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.lblExpectedCost = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.txtRetailPrice = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.txtOrderCat = New DorleVo.DmsLookup()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.lblDateToOrder = New DorleVo.DmsLabel()
        Me.txtExpectedCost = New DorleVo.DmsTextBox()
        Me.txtDateToOrder = New DorleVo.DmsTextBox()
        Me.btnConfirm = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.txtAlreadyOnOrder = New DorleVo.DmsCheckBox()
        Me.txtPneumatique = New DorleVo.DmsTextBox()
        Me.lblPneumatique = New DorleVo.DmsLabel()
        Me.txtRoue = New DorleVo.DmsTextBox()
        Me.lblRoue = New DorleVo.DmsLabel()
        Me.txtEmetteur = New DorleVo.DmsTextBox()
        Me.lblEmetteur = New DorleVo.DmsLabel()
        Me.txtNRE = New DorleVo.DmsTextBox()
        Me.lblNRE = New DorleVo.DmsLabel()
        Me.txtCle = New DorleVo.DmsTextBox()
        Me.lblCle = New DorleVo.DmsLabel()
        Me.txtVin = New DorleVo.DmsTextBox()
        Me.lblVin = New DorleVo.DmsLabel()
        Me.lblSecondCategory = New DorleVo.DmsLabel()
        Me.ddlSecondCategory = New DorleVo.DmsLookup()
        Me.txtNotes = New DorleVo.DmsTextBox()
        Me.lblNotes = New DorleVo.DmsLabel()
        CType(Me.txtAlreadyOnOrder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(14, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Part No"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(14, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = Nothing
        '
        'lblFranchise
        '
        Me.lblFranchise.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFranchise.ImageAlign = Nothing
        Me.lblFranchise.Location = New System.Drawing.Point(14, 62)
        Me.lblFranchise.Name = "lblFranchise"
        Me.lblFranchise.Size = New System.Drawing.Size(46, 13)
        Me.lblFranchise.TabIndex = 3
        Me.lblFranchise.Text = "Franchise"
        Me.lblFranchise.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(14, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Retail Price"
        Me.Label4.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(14, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Qty To Order"
        Me.Label5.TextAlign = Nothing
        '
        'lblOrderCat
        '
        Me.lblOrderCat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOrderCat.ImageAlign = Nothing
        Me.lblOrderCat.Location = New System.Drawing.Point(14, 149)
        Me.lblOrderCat.Name = "lblOrderCat"
        Me.lblOrderCat.Size = New System.Drawing.Size(76, 13)
        Me.lblOrderCat.TabIndex = 6
        Me.lblOrderCat.Text = "Order Category"
        Me.lblOrderCat.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(14, 201)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Supplier"
        Me.Label7.TextAlign = Nothing
        '
        'lblExpectedCost
        '
        Me.lblExpectedCost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblExpectedCost.ImageAlign = Nothing
        Me.lblExpectedCost.Location = New System.Drawing.Point(14, 226)
        Me.lblExpectedCost.Name = "lblExpectedCost"
        Me.lblExpectedCost.Size = New System.Drawing.Size(70, 13)
        Me.lblExpectedCost.TabIndex = 8
        Me.lblExpectedCost.Text = "Expected Cost"
        Me.lblExpectedCost.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.enabled = False
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 12)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "PartDetail"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.wordwrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.enabled = False
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 37)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "PartDetail"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(240, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.wordwrap = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 8
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.enabled = False
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(120, 61)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "PartDetail"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.wordwrap = False
        '
        'txtRetailPrice
        '
        Me.txtRetailPrice.AIPrompt = ""
        Me.txtRetailPrice.Amc = 4
        Me.txtRetailPrice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetailPrice.Appearance.Options.UseFont = True
        Me.txtRetailPrice.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRetailPrice.DmsDataControl = Nothing
        Me.txtRetailPrice.enabled = False
        Me.txtRetailPrice.HintText = ""
        Me.txtRetailPrice.IsModified = False
        Me.txtRetailPrice.IsSage = False
        Me.txtRetailPrice.Location = New System.Drawing.Point(120, 85)
        Me.txtRetailPrice.MultiLine = False
        Me.txtRetailPrice.MultiLineSeperator = "ü"
        Me.txtRetailPrice.Name = "txtRetailPrice"
        Me.txtRetailPrice.password = False
        Me.txtRetailPrice.ReadOnly = False
        Me.txtRetailPrice.RecordName = "PartDetail"
        Me.txtRetailPrice.SelectionStart = 0
        Me.txtRetailPrice.Size = New System.Drawing.Size(72, 24)
        Me.txtRetailPrice.Svmc = 0
        Me.txtRetailPrice.TabIndex = 4
        Me.txtRetailPrice.type = DorleVo.DmsTextBox.DataType.numeric
        Me.txtRetailPrice.Vmc = 0
        Me.txtRetailPrice.wordwrap = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 2
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.enabled = False
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(120, 123)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "OrderDetail"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 5
        Me.DmsTextBox5.type = DorleVo.DmsTextBox.DataType.integer_
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.wordwrap = False
        '
        'txtOrderCat
        '
        Me.txtOrderCat.AllowCreate = False
        Me.txtOrderCat.Amc = 4
        Me.txtOrderCat.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrderCat.Appearance.Options.UseFont = True
        Me.txtOrderCat.DefaultValue = "3"
        Me.txtOrderCat.Description = New String() {"Stock Order", "VOR Order", "Local Order"}
        Me.txtOrderCat.DmsDataControl = Nothing
        Me.txtOrderCat.DmsRecordName = "OrderDetail"
        Me.txtOrderCat.IsCompany = False
        Me.txtOrderCat.Location = New System.Drawing.Point(120, 148)
        Me.txtOrderCat.LookupAmc = "0"
        Me.txtOrderCat.LookupData = ""
        Me.txtOrderCat.LookupFileName = "PROFILE.TABLES"
        Me.txtOrderCat.LookupItemName = ""
        Me.txtOrderCat.Name = "txtOrderCat"
        Me.txtOrderCat.Size = New System.Drawing.Size(144, 24)
        Me.txtOrderCat.Svmc = 0
        Me.txtOrderCat.TabIndex = 6
        Me.txtOrderCat.Value = New String() {"1", "2", "3"}
        Me.txtOrderCat.Vmc = 1
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 3
        Me.DmsAccountList1.DepartmentUsage = "ALL"
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(120, 201)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "OrderDetail"
        Me.DmsAccountList1.Size = New System.Drawing.Size(272, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 7
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.Combo
        Me.DmsAccountList1.Vmc = 0
        '
        'lblDateToOrder
        '
        Me.lblDateToOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDateToOrder.ImageAlign = Nothing
        Me.lblDateToOrder.Location = New System.Drawing.Point(14, 253)
        Me.lblDateToOrder.Name = "lblDateToOrder"
        Me.lblDateToOrder.Size = New System.Drawing.Size(67, 13)
        Me.lblDateToOrder.TabIndex = 16
        Me.lblDateToOrder.Text = "Date to Order"
        Me.lblDateToOrder.TextAlign = Nothing
        '
        'txtExpectedCost
        '
        Me.txtExpectedCost.AIPrompt = ""
        Me.txtExpectedCost.Amc = 5
        Me.txtExpectedCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpectedCost.Appearance.Options.UseFont = True
        Me.txtExpectedCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtExpectedCost.DmsDataControl = Nothing
        Me.txtExpectedCost.enabled = False
        Me.txtExpectedCost.HintText = ""
        Me.txtExpectedCost.IsModified = False
        Me.txtExpectedCost.IsSage = False
        Me.txtExpectedCost.Location = New System.Drawing.Point(120, 226)
        Me.txtExpectedCost.MultiLine = False
        Me.txtExpectedCost.MultiLineSeperator = "ü"
        Me.txtExpectedCost.Name = "txtExpectedCost"
        Me.txtExpectedCost.password = False
        Me.txtExpectedCost.ReadOnly = False
        Me.txtExpectedCost.RecordName = "OrderDetail"
        Me.txtExpectedCost.SelectionStart = 0
        Me.txtExpectedCost.Size = New System.Drawing.Size(104, 24)
        Me.txtExpectedCost.Svmc = 0
        Me.txtExpectedCost.TabIndex = 8
        Me.txtExpectedCost.type = DorleVo.DmsTextBox.DataType.numeric
        Me.txtExpectedCost.Vmc = 0
        Me.txtExpectedCost.wordwrap = False
        '
        'txtDateToOrder
        '
        Me.txtDateToOrder.AIPrompt = ""
        Me.txtDateToOrder.Amc = 6
        Me.txtDateToOrder.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDateToOrder.Appearance.Options.UseFont = True
        Me.txtDateToOrder.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDateToOrder.DmsDataControl = Nothing
        Me.txtDateToOrder.HintText = ""
        Me.txtDateToOrder.IsModified = False
        Me.txtDateToOrder.IsSage = False
        Me.txtDateToOrder.Location = New System.Drawing.Point(120, 251)
        Me.txtDateToOrder.MultiLine = False
        Me.txtDateToOrder.MultiLineSeperator = "ü"
        Me.txtDateToOrder.Name = "txtDateToOrder"
        Me.txtDateToOrder.password = False
        Me.txtDateToOrder.ReadOnly = False
        Me.txtDateToOrder.RecordName = "OrderDetail"
        Me.txtDateToOrder.SelectionStart = 0
        Me.txtDateToOrder.Size = New System.Drawing.Size(104, 24)
        Me.txtDateToOrder.Svmc = 0
        Me.txtDateToOrder.TabIndex = 9
        Me.txtDateToOrder.type = DorleVo.DmsTextBox.DataType.date_
        Me.txtDateToOrder.Vmc = 0
        Me.txtDateToOrder.wordwrap = False
        '
        'btnConfirm
        '
        Me.btnConfirm.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnConfirm.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnConfirm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirm.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnConfirm.Appearance.Options.UseBackColor = True
        Me.btnConfirm.Appearance.Options.UseBorderColor = True
        Me.btnConfirm.Appearance.Options.UseFont = True
        Me.btnConfirm.Appearance.Options.UseForeColor = True
        Me.btnConfirm.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnConfirm.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnConfirm.AppearanceHovered.Options.UseBackColor = True
        Me.btnConfirm.AppearanceHovered.Options.UseForeColor = True
        Me.btnConfirm.DefaultButton = True
        Me.btnConfirm.DmsDataControl = Nothing
        Me.btnConfirm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirm.Location = New System.Drawing.Point(344, 295)
        Me.btnConfirm.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(75, 23)
        Me.btnConfirm.TabIndex = 11
        Me.btnConfirm.Text = "Confirm"
        Me.btnConfirm.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(425, 295)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 20
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 7
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(120, 278)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "OrderDetail"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 10
        Me.DmsTextBox8.type = DorleVo.DmsTextBox.DataType.numeric
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.wordwrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(14, 278)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Deposit"
        Me.Label10.TextAlign = Nothing
        '
        'txtAlreadyOnOrder
        '
        Me.txtAlreadyOnOrder.Amc = 9
        Me.txtAlreadyOnOrder.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.txtAlreadyOnOrder.DmsDataControl = Nothing
        Me.txtAlreadyOnOrder.enabled = True
        Me.txtAlreadyOnOrder.FlatStyle = "Flat"
        Me.txtAlreadyOnOrder.Location = New System.Drawing.Point(240, 250)
        Me.txtAlreadyOnOrder.Name = "txtAlreadyOnOrder"
        Me.txtAlreadyOnOrder.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlreadyOnOrder.Properties.Appearance.Options.UseFont = True
        Me.txtAlreadyOnOrder.Properties.Caption = "Already on Order"
        Me.txtAlreadyOnOrder.RecordName = "OrderDetail"
        Me.txtAlreadyOnOrder.Size = New System.Drawing.Size(128, 19)
        Me.txtAlreadyOnOrder.Svmc = 0
        Me.txtAlreadyOnOrder.TabIndex = 22
        Me.txtAlreadyOnOrder.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.txtAlreadyOnOrder.TextImageRelation = Nothing
        Me.txtAlreadyOnOrder.UseVisualStyleBackColor = False
        Me.txtAlreadyOnOrder.Vmc = 0
        '
        'txtPneumatique
        '
        Me.txtPneumatique.AIPrompt = ""
        Me.txtPneumatique.Amc = 10
        Me.txtPneumatique.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPneumatique.Appearance.Options.UseFont = True
        Me.txtPneumatique.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPneumatique.DmsDataControl = Nothing
        Me.txtPneumatique.HintText = ""
        Me.txtPneumatique.IsModified = False
        Me.txtPneumatique.IsSage = False
        Me.txtPneumatique.Location = New System.Drawing.Point(516, 188)
        Me.txtPneumatique.MultiLine = False
        Me.txtPneumatique.MultiLineSeperator = "ü"
        Me.txtPneumatique.Name = "txtPneumatique"
        Me.txtPneumatique.password = False
        Me.txtPneumatique.ReadOnly = False
        Me.txtPneumatique.RecordName = "OrderDetail"
        Me.txtPneumatique.SelectionStart = 0
        Me.txtPneumatique.Size = New System.Drawing.Size(336, 24)
        Me.txtPneumatique.Svmc = 0
        Me.txtPneumatique.TabIndex = 35
        Me.txtPneumatique.TabStop = False
        Me.txtPneumatique.type = DorleVo.DmsTextBox.DataType.String
        Me.txtPneumatique.Visible = False
        Me.txtPneumatique.Vmc = 6
        Me.txtPneumatique.wordwrap = False
        '
        'lblPneumatique
        '
        Me.lblPneumatique.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPneumatique.ImageAlign = Nothing
        Me.lblPneumatique.Location = New System.Drawing.Point(404, 188)
        Me.lblPneumatique.Name = "lblPneumatique"
        Me.lblPneumatique.Size = New System.Drawing.Size(62, 13)
        Me.lblPneumatique.TabIndex = 34
        Me.lblPneumatique.Text = "Pneumatique"
        Me.lblPneumatique.TextAlign = Nothing
        Me.lblPneumatique.Visible = False
        '
        'txtRoue
        '
        Me.txtRoue.AIPrompt = ""
        Me.txtRoue.Amc = 10
        Me.txtRoue.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRoue.Appearance.Options.UseFont = True
        Me.txtRoue.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRoue.DmsDataControl = Nothing
        Me.txtRoue.HintText = ""
        Me.txtRoue.IsModified = False
        Me.txtRoue.IsSage = False
        Me.txtRoue.Location = New System.Drawing.Point(516, 158)
        Me.txtRoue.MultiLine = False
        Me.txtRoue.MultiLineSeperator = "ü"
        Me.txtRoue.Name = "txtRoue"
        Me.txtRoue.password = False
        Me.txtRoue.ReadOnly = False
        Me.txtRoue.RecordName = "OrderDetail"
        Me.txtRoue.SelectionStart = 0
        Me.txtRoue.Size = New System.Drawing.Size(336, 24)
        Me.txtRoue.Svmc = 0
        Me.txtRoue.TabIndex = 33
        Me.txtRoue.TabStop = False
        Me.txtRoue.type = DorleVo.DmsTextBox.DataType.String
        Me.txtRoue.Visible = False
        Me.txtRoue.Vmc = 5
        Me.txtRoue.wordwrap = False
        '
        'lblRoue
        '
        Me.lblRoue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRoue.ImageAlign = Nothing
        Me.lblRoue.Location = New System.Drawing.Point(404, 158)
        Me.lblRoue.Name = "lblRoue"
        Me.lblRoue.Size = New System.Drawing.Size(25, 13)
        Me.lblRoue.TabIndex = 32
        Me.lblRoue.Text = "Roue"
        Me.lblRoue.TextAlign = Nothing
        Me.lblRoue.Visible = False
        '
        'txtEmetteur
        '
        Me.txtEmetteur.AIPrompt = ""
        Me.txtEmetteur.Amc = 10
        Me.txtEmetteur.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmetteur.Appearance.Options.UseFont = True
        Me.txtEmetteur.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtEmetteur.DmsDataControl = Nothing
        Me.txtEmetteur.HintText = ""
        Me.txtEmetteur.IsModified = False
        Me.txtEmetteur.IsSage = False
        Me.txtEmetteur.Location = New System.Drawing.Point(516, 128)
        Me.txtEmetteur.MultiLine = False
        Me.txtEmetteur.MultiLineSeperator = "ü"
        Me.txtEmetteur.Name = "txtEmetteur"
        Me.txtEmetteur.password = False
        Me.txtEmetteur.ReadOnly = False
        Me.txtEmetteur.RecordName = "OrderDetail"
        Me.txtEmetteur.SelectionStart = 0
        Me.txtEmetteur.Size = New System.Drawing.Size(336, 24)
        Me.txtEmetteur.Svmc = 0
        Me.txtEmetteur.TabIndex = 31
        Me.txtEmetteur.TabStop = False
        Me.txtEmetteur.type = DorleVo.DmsTextBox.DataType.String
        Me.txtEmetteur.Visible = False
        Me.txtEmetteur.Vmc = 4
        Me.txtEmetteur.wordwrap = False
        '
        'lblEmetteur
        '
        Me.lblEmetteur.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEmetteur.ImageAlign = Nothing
        Me.lblEmetteur.Location = New System.Drawing.Point(404, 128)
        Me.lblEmetteur.Name = "lblEmetteur"
        Me.lblEmetteur.Size = New System.Drawing.Size(44, 13)
        Me.lblEmetteur.TabIndex = 30
        Me.lblEmetteur.Text = "Emetteur"
        Me.lblEmetteur.TextAlign = Nothing
        Me.lblEmetteur.Visible = False
        '
        'txtNRE
        '
        Me.txtNRE.AIPrompt = ""
        Me.txtNRE.Amc = 10
        Me.txtNRE.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNRE.Appearance.Options.UseFont = True
        Me.txtNRE.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNRE.DmsDataControl = Nothing
        Me.txtNRE.HintText = ""
        Me.txtNRE.IsModified = False
        Me.txtNRE.IsSage = False
        Me.txtNRE.Location = New System.Drawing.Point(516, 98)
        Me.txtNRE.MultiLine = False
        Me.txtNRE.MultiLineSeperator = "ü"
        Me.txtNRE.Name = "txtNRE"
        Me.txtNRE.password = False
        Me.txtNRE.ReadOnly = False
        Me.txtNRE.RecordName = "OrderDetail"
        Me.txtNRE.SelectionStart = 0
        Me.txtNRE.Size = New System.Drawing.Size(336, 24)
        Me.txtNRE.Svmc = 0
        Me.txtNRE.TabIndex = 29
        Me.txtNRE.TabStop = False
        Me.txtNRE.type = DorleVo.DmsTextBox.DataType.String
        Me.txtNRE.Visible = False
        Me.txtNRE.Vmc = 3
        Me.txtNRE.wordwrap = False
        '
        'lblNRE
        '
        Me.lblNRE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNRE.ImageAlign = Nothing
        Me.lblNRE.Location = New System.Drawing.Point(404, 98)
        Me.lblNRE.Name = "lblNRE"
        Me.lblNRE.Size = New System.Drawing.Size(20, 13)
        Me.lblNRE.TabIndex = 28
        Me.lblNRE.Text = "NRE"
        Me.lblNRE.TextAlign = Nothing
        Me.lblNRE.Visible = False
        '
        'txtCle
        '
        Me.txtCle.AIPrompt = ""
        Me.txtCle.Amc = 10
        Me.txtCle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCle.Appearance.Options.UseFont = True
        Me.txtCle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCle.DmsDataControl = Nothing
        Me.txtCle.HintText = ""
        Me.txtCle.IsModified = False
        Me.txtCle.IsSage = False
        Me.txtCle.Location = New System.Drawing.Point(516, 67)
        Me.txtCle.MultiLine = False
        Me.txtCle.MultiLineSeperator = "ü"
        Me.txtCle.Name = "txtCle"
        Me.txtCle.password = False
        Me.txtCle.ReadOnly = False
        Me.txtCle.RecordName = "OrderDetail"
        Me.txtCle.SelectionStart = 0
        Me.txtCle.Size = New System.Drawing.Size(336, 24)
        Me.txtCle.Svmc = 0
        Me.txtCle.TabIndex = 27
        Me.txtCle.TabStop = False
        Me.txtCle.type = DorleVo.DmsTextBox.DataType.String
        Me.txtCle.Visible = False
        Me.txtCle.Vmc = 2
        Me.txtCle.wordwrap = False
        '
        'lblCle
        '
        Me.lblCle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCle.ImageAlign = Nothing
        Me.lblCle.Location = New System.Drawing.Point(404, 67)
        Me.lblCle.Name = "lblCle"
        Me.lblCle.Size = New System.Drawing.Size(18, 13)
        Me.lblCle.TabIndex = 26
        Me.lblCle.Text = "CLE"
        Me.lblCle.TextAlign = Nothing
        Me.lblCle.Visible = False
        '
        'txtVin
        '
        Me.txtVin.AIPrompt = ""
        Me.txtVin.Amc = 10
        Me.txtVin.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVin.Appearance.Options.UseFont = True
        Me.txtVin.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtVin.DmsDataControl = Nothing
        Me.txtVin.HintText = ""
        Me.txtVin.IsModified = False
        Me.txtVin.IsSage = False
        Me.txtVin.Location = New System.Drawing.Point(516, 37)
        Me.txtVin.MultiLine = False
        Me.txtVin.MultiLineSeperator = "ü"
        Me.txtVin.Name = "txtVin"
        Me.txtVin.password = False
        Me.txtVin.ReadOnly = False
        Me.txtVin.RecordName = "OrderDetail"
        Me.txtVin.SelectionStart = 0
        Me.txtVin.Size = New System.Drawing.Size(336, 24)
        Me.txtVin.Svmc = 0
        Me.txtVin.TabIndex = 25
        Me.txtVin.TabStop = False
        Me.txtVin.type = DorleVo.DmsTextBox.DataType.String
        Me.txtVin.Visible = False
        Me.txtVin.Vmc = 1
        Me.txtVin.wordwrap = False
        '
        'lblVin
        '
        Me.lblVin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVin.ImageAlign = Nothing
        Me.lblVin.Location = New System.Drawing.Point(404, 37)
        Me.lblVin.Name = "lblVin"
        Me.lblVin.Size = New System.Drawing.Size(30, 13)
        Me.lblVin.TabIndex = 24
        Me.lblVin.Text = "Vin No"
        Me.lblVin.TextAlign = Nothing
        Me.lblVin.Visible = False
        '
        'lblSecondCategory
        '
        Me.lblSecondCategory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSecondCategory.ImageAlign = Nothing
        Me.lblSecondCategory.Location = New System.Drawing.Point(15, 176)
        Me.lblSecondCategory.Name = "lblSecondCategory"
        Me.lblSecondCategory.Size = New System.Drawing.Size(97, 13)
        Me.lblSecondCategory.TabIndex = 36
        Me.lblSecondCategory.Text = "2nd Order Category"
        Me.lblSecondCategory.TextAlign = Nothing
        '
        'ddlSecondCategory
        '
        Me.ddlSecondCategory.AllowCreate = True
        Me.ddlSecondCategory.Amc = 4
        Me.ddlSecondCategory.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlSecondCategory.Appearance.Options.UseFont = True
        Me.ddlSecondCategory.DefaultValue = Nothing
        Me.ddlSecondCategory.Description = Nothing
        Me.ddlSecondCategory.DmsDataControl = Nothing
        Me.ddlSecondCategory.DmsRecordName = "OrderDetail"
        Me.ddlSecondCategory.IsCompany = False
        Me.ddlSecondCategory.Location = New System.Drawing.Point(120, 175)
        Me.ddlSecondCategory.LookupAmc = "1"
        Me.ddlSecondCategory.LookupData = ""
        Me.ddlSecondCategory.LookupFileName = "PROFILE.TABLES"
        Me.ddlSecondCategory.LookupItemName = "SECOND.ORDER.CAT"
        Me.ddlSecondCategory.Name = "ddlSecondCategory"
        Me.ddlSecondCategory.Size = New System.Drawing.Size(179, 24)
        Me.ddlSecondCategory.Svmc = 0
        Me.ddlSecondCategory.TabIndex = 37
        Me.ddlSecondCategory.Value = Nothing
        Me.ddlSecondCategory.Vmc = 2
        '
        'txtNotes
        '
        Me.txtNotes.AIPrompt = ""
        Me.txtNotes.Amc = 11
        Me.txtNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNotes.DmsDataControl = Nothing
        Me.txtNotes.HintText = ""
        Me.txtNotes.IsModified = False
        Me.txtNotes.IsSage = False
        Me.txtNotes.Location = New System.Drawing.Point(516, 218)
        Me.txtNotes.MultiLine = False
        Me.txtNotes.MultiLineSeperator = "ü"
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.password = False
        Me.txtNotes.ReadOnly = False
        Me.txtNotes.RecordName = "OrderDetail"
        Me.txtNotes.SelectionStart = 0
        Me.txtNotes.Size = New System.Drawing.Size(336, 73)
        Me.txtNotes.Svmc = 0
        Me.txtNotes.TabIndex = 38
        Me.txtNotes.type = DorleVo.DmsTextBox.DataType.String
        Me.txtNotes.Vmc = 0
        Me.txtNotes.wordwrap = False
        '
        'lblNotes
        '
        Me.lblNotes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNotes.ImageAlign = Nothing
        Me.lblNotes.Location = New System.Drawing.Point(404, 220)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(28, 13)
        Me.lblNotes.TabIndex = 39
        Me.lblNotes.Text = "Notes"
        Me.lblNotes.TextAlign = Nothing
        '
        'frmCustomerOrder
        '
        Me.AcceptButton = Me.btnConfirm
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(874, 408)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblNotes)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.ddlSecondCategory)
        Me.Controls.Add(Me.lblSecondCategory)
        Me.Controls.Add(Me.txtPneumatique)
        Me.Controls.Add(Me.lblPneumatique)
        Me.Controls.Add(Me.txtRoue)
        Me.Controls.Add(Me.lblRoue)
        Me.Controls.Add(Me.txtEmetteur)
        Me.Controls.Add(Me.lblEmetteur)
        Me.Controls.Add(Me.txtNRE)
        Me.Controls.Add(Me.lblNRE)
        Me.Controls.Add(Me.txtCle)
        Me.Controls.Add(Me.lblCle)
        Me.Controls.Add(Me.txtVin)
        Me.Controls.Add(Me.lblVin)
        Me.Controls.Add(Me.txtAlreadyOnOrder)
        Me.Controls.Add(Me.DmsTextBox8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.txtDateToOrder)
        Me.Controls.Add(Me.txtExpectedCost)
        Me.Controls.Add(Me.lblDateToOrder)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.txtOrderCat)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.txtRetailPrice)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.lblExpectedCost)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblOrderCat)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblFranchise)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmCustomerOrder.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCustomerOrder.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmCustomerOrder"
        Me.Text = "Customer Order [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.lblFranchise, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.lblOrderCat, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.lblExpectedCost, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.txtRetailPrice, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.txtOrderCat, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList1, 0)
        Me.Controls.SetChildIndex(Me.lblDateToOrder, 0)
        Me.Controls.SetChildIndex(Me.txtExpectedCost, 0)
        Me.Controls.SetChildIndex(Me.txtDateToOrder, 0)
        Me.Controls.SetChildIndex(Me.btnConfirm, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox8, 0)
        Me.Controls.SetChildIndex(Me.txtAlreadyOnOrder, 0)
        Me.Controls.SetChildIndex(Me.lblVin, 0)
        Me.Controls.SetChildIndex(Me.txtVin, 0)
        Me.Controls.SetChildIndex(Me.lblCle, 0)
        Me.Controls.SetChildIndex(Me.txtCle, 0)
        Me.Controls.SetChildIndex(Me.lblNRE, 0)
        Me.Controls.SetChildIndex(Me.txtNRE, 0)
        Me.Controls.SetChildIndex(Me.lblEmetteur, 0)
        Me.Controls.SetChildIndex(Me.txtEmetteur, 0)
        Me.Controls.SetChildIndex(Me.lblRoue, 0)
        Me.Controls.SetChildIndex(Me.txtRoue, 0)
        Me.Controls.SetChildIndex(Me.lblPneumatique, 0)
        Me.Controls.SetChildIndex(Me.txtPneumatique, 0)
        Me.Controls.SetChildIndex(Me.lblSecondCategory, 0)
        Me.Controls.SetChildIndex(Me.ddlSecondCategory, 0)
        Me.Controls.SetChildIndex(Me.txtNotes, 0)
        Me.Controls.SetChildIndex(Me.lblNotes, 0)
        CType(Me.txtAlreadyOnOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
