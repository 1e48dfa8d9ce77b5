<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGardXRegister
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGardXRegister))
        Me.txtCompanyName = New DorleVo.DmsTextBox()
        Me.lblCompanyName = New System.Windows.Forms.Label()
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblVehicleType = New System.Windows.Forms.Label()
        Me.cbVehicleType = New DorleVo.DmsComboBox()
        Me.cbTyreType = New DorleVo.DmsComboBox()
        Me.txtVehicleValue = New DorleVo.DmsTextBox()
        Me.txtMileage = New DorleVo.DmsTextBox()
        Me.txtDelDate = New DorleVo.DmsTextBox()
        Me.txtRegDate = New DorleVo.DmsTextBox()
        Me.txtYear = New DorleVo.DmsTextBox()
        Me.txtCC = New DorleVo.DmsTextBox()
        Me.txtVIN = New DorleVo.DmsTextBox()
        Me.txtModel = New DorleVo.DmsTextBox()
        Me.txtMake = New DorleVo.DmsTextBox()
        Me.lblTyreType = New System.Windows.Forms.Label()
        Me.lblVehicleValue = New System.Windows.Forms.Label()
        Me.lblMileage = New System.Windows.Forms.Label()
        Me.lblDelDate = New System.Windows.Forms.Label()
        Me.lblRegDate = New System.Windows.Forms.Label()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.lblCC = New System.Windows.Forms.Label()
        Me.lblVIN = New System.Windows.Forms.Label()
        Me.lblModel = New System.Windows.Forms.Label()
        Me.lblMake = New System.Windows.Forms.Label()
        Me.txtPostcode = New DorleVo.DmsTextBox()
        Me.txtCity = New DorleVo.DmsTextBox()
        Me.txtAddress3 = New DorleVo.DmsTextBox()
        Me.txtAddress2 = New DorleVo.DmsTextBox()
        Me.txtAddress1 = New DorleVo.DmsTextBox()
        Me.txtSurname = New DorleVo.DmsTextBox()
        Me.txtFirstName = New DorleVo.DmsTextBox()
        Me.lblPostcode = New System.Windows.Forms.Label()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.lblAddress3 = New System.Windows.Forms.Label()
        Me.lblAddress2 = New System.Windows.Forms.Label()
        Me.lblAddress1 = New System.Windows.Forms.Label()
        Me.lblSurname = New System.Windows.Forms.Label()
        Me.lblFirstName = New System.Windows.Forms.Label()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtRetailPrice = New DorleVo.DmsTextBox()
        Me.txtClaimLimit = New DorleVo.DmsTextBox()
        Me.txtTerm = New DorleVo.DmsTextBox()
        Me.txtStartDate = New DorleVo.DmsTextBox()
        Me.txtSalesDate = New DorleVo.DmsTextBox()
        Me.txtPurchaseInitiated = New DorleVo.DmsTextBox()
        Me.txtProductName = New DorleVo.DmsTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblClaimLimit = New System.Windows.Forms.Label()
        Me.lblTerm = New System.Windows.Forms.Label()
        Me.lblStartDate = New System.Windows.Forms.Label()
        Me.lblSalesDate = New System.Windows.Forms.Label()
        Me.lblPurchaseInitiated = New System.Windows.Forms.Label()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.btnRegister = New System.Windows.Forms.Button()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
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
        'txtCompanyName
        '
        Me.txtCompanyName.AIPrompt = ""
        Me.txtCompanyName.Amc = 1
        Me.txtCompanyName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCompanyName.DmsDataControl = Nothing
        Me.txtCompanyName.IsModified = False
        Me.txtCompanyName.IsSage = False
        Me.txtCompanyName.Location = New System.Drawing.Point(91, 23)
        Me.txtCompanyName.MultiLine = False
        Me.txtCompanyName.MultiLineSeperator = "ü"
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Password = False
        Me.txtCompanyName.RecordName = "GardX"
        Me.txtCompanyName.SelectionStart = 0
        Me.txtCompanyName.Size = New System.Drawing.Size(310, 26)
        Me.txtCompanyName.Svmc = 0
        Me.txtCompanyName.TabIndex = 2
        Me.txtCompanyName.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtCompanyName.Vmc = 0
        Me.txtCompanyName.WordWrap = False
        '
        'lblCompanyName
        '
        Me.lblCompanyName.AutoSize = True
        Me.lblCompanyName.Location = New System.Drawing.Point(3, 23)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(82, 13)
        Me.lblCompanyName.TabIndex = 3
        Me.lblCompanyName.Text = "Company Name"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(805, 377)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.lblVehicleType)
        Me.XtraTabPage1.Controls.Add(Me.cbVehicleType)
        Me.XtraTabPage1.Controls.Add(Me.cbTyreType)
        Me.XtraTabPage1.Controls.Add(Me.txtVehicleValue)
        Me.XtraTabPage1.Controls.Add(Me.txtMileage)
        Me.XtraTabPage1.Controls.Add(Me.txtDelDate)
        Me.XtraTabPage1.Controls.Add(Me.txtRegDate)
        Me.XtraTabPage1.Controls.Add(Me.txtYear)
        Me.XtraTabPage1.Controls.Add(Me.txtCC)
        Me.XtraTabPage1.Controls.Add(Me.txtVIN)
        Me.XtraTabPage1.Controls.Add(Me.txtModel)
        Me.XtraTabPage1.Controls.Add(Me.txtMake)
        Me.XtraTabPage1.Controls.Add(Me.lblTyreType)
        Me.XtraTabPage1.Controls.Add(Me.lblVehicleValue)
        Me.XtraTabPage1.Controls.Add(Me.lblMileage)
        Me.XtraTabPage1.Controls.Add(Me.lblDelDate)
        Me.XtraTabPage1.Controls.Add(Me.lblRegDate)
        Me.XtraTabPage1.Controls.Add(Me.lblYear)
        Me.XtraTabPage1.Controls.Add(Me.lblCC)
        Me.XtraTabPage1.Controls.Add(Me.lblVIN)
        Me.XtraTabPage1.Controls.Add(Me.lblModel)
        Me.XtraTabPage1.Controls.Add(Me.lblMake)
        Me.XtraTabPage1.Controls.Add(Me.txtPostcode)
        Me.XtraTabPage1.Controls.Add(Me.txtCity)
        Me.XtraTabPage1.Controls.Add(Me.txtAddress3)
        Me.XtraTabPage1.Controls.Add(Me.txtAddress2)
        Me.XtraTabPage1.Controls.Add(Me.txtAddress1)
        Me.XtraTabPage1.Controls.Add(Me.txtSurname)
        Me.XtraTabPage1.Controls.Add(Me.txtFirstName)
        Me.XtraTabPage1.Controls.Add(Me.lblPostcode)
        Me.XtraTabPage1.Controls.Add(Me.lblCity)
        Me.XtraTabPage1.Controls.Add(Me.lblAddress3)
        Me.XtraTabPage1.Controls.Add(Me.lblAddress2)
        Me.XtraTabPage1.Controls.Add(Me.lblAddress1)
        Me.XtraTabPage1.Controls.Add(Me.lblSurname)
        Me.XtraTabPage1.Controls.Add(Me.lblFirstName)
        Me.XtraTabPage1.Controls.Add(Me.txtCompanyName)
        Me.XtraTabPage1.Controls.Add(Me.lblCompanyName)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(803, 352)
        Me.XtraTabPage1.Text = "Customer Details"
        '
        'lblVehicleType
        '
        Me.lblVehicleType.AutoSize = True
        Me.lblVehicleType.Location = New System.Drawing.Point(598, 196)
        Me.lblVehicleType.Name = "lblVehicleType"
        Me.lblVehicleType.Size = New System.Drawing.Size(67, 13)
        Me.lblVehicleType.TabIndex = 43
        Me.lblVehicleType.Text = "Vehicle Type"
        '
        'cbVehicleType
        '
        Me.cbVehicleType.Amc = 18
        Me.cbVehicleType.DmsDataControl = Nothing
        Me.cbVehicleType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbVehicleType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVehicleType.ForeColor = System.Drawing.Color.Blue
        Me.cbVehicleType.FormattingEnabled = True
        Me.cbVehicleType.Location = New System.Drawing.Point(674, 196)
        Me.cbVehicleType.Name = "cbVehicleType"
        Me.cbVehicleType.RecordName = "GardX"
        Me.cbVehicleType.Size = New System.Drawing.Size(121, 21)
        Me.cbVehicleType.Svmc = 0
        Me.cbVehicleType.TabIndex = 42
        Me.cbVehicleType.Vmc = 0
        '
        'cbTyreType
        '
        Me.cbTyreType.Amc = 19
        Me.cbTyreType.DmsDataControl = Nothing
        Me.cbTyreType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTyreType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTyreType.ForeColor = System.Drawing.Color.Blue
        Me.cbTyreType.FormattingEnabled = True
        Me.cbTyreType.Location = New System.Drawing.Point(674, 237)
        Me.cbTyreType.Name = "cbTyreType"
        Me.cbTyreType.RecordName = "GardX"
        Me.cbTyreType.Size = New System.Drawing.Size(121, 21)
        Me.cbTyreType.Svmc = 0
        Me.cbTyreType.TabIndex = 41
        Me.cbTyreType.Vmc = 0
        '
        'txtVehicleValue
        '
        Me.txtVehicleValue.AIPrompt = ""
        Me.txtVehicleValue.Amc = 17
        Me.txtVehicleValue.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtVehicleValue.DmsDataControl = Nothing
        Me.txtVehicleValue.IsModified = False
        Me.txtVehicleValue.IsSage = False
        Me.txtVehicleValue.Location = New System.Drawing.Point(674, 153)
        Me.txtVehicleValue.MultiLine = False
        Me.txtVehicleValue.MultiLineSeperator = "ü"
        Me.txtVehicleValue.Name = "txtVehicleValue"
        Me.txtVehicleValue.Password = False
        Me.txtVehicleValue.RecordName = "GardX"
        Me.txtVehicleValue.SelectionStart = 0
        Me.txtVehicleValue.Size = New System.Drawing.Size(91, 26)
        Me.txtVehicleValue.Svmc = 0
        Me.txtVehicleValue.TabIndex = 40
        Me.txtVehicleValue.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtVehicleValue.Vmc = 0
        Me.txtVehicleValue.WordWrap = False
        '
        'txtMileage
        '
        Me.txtMileage.AIPrompt = ""
        Me.txtMileage.Amc = 16
        Me.txtMileage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMileage.DmsDataControl = Nothing
        Me.txtMileage.IsModified = False
        Me.txtMileage.IsSage = False
        Me.txtMileage.Location = New System.Drawing.Point(488, 287)
        Me.txtMileage.MultiLine = False
        Me.txtMileage.MultiLineSeperator = "ü"
        Me.txtMileage.Name = "txtMileage"
        Me.txtMileage.Password = False
        Me.txtMileage.RecordName = "GardX"
        Me.txtMileage.SelectionStart = 0
        Me.txtMileage.Size = New System.Drawing.Size(130, 26)
        Me.txtMileage.Svmc = 0
        Me.txtMileage.TabIndex = 39
        Me.txtMileage.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtMileage.Vmc = 0
        Me.txtMileage.WordWrap = False
        '
        'txtDelDate
        '
        Me.txtDelDate.AIPrompt = ""
        Me.txtDelDate.Amc = 15
        Me.txtDelDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDelDate.DmsDataControl = Nothing
        Me.txtDelDate.IsModified = False
        Me.txtDelDate.IsSage = False
        Me.txtDelDate.Location = New System.Drawing.Point(488, 242)
        Me.txtDelDate.MultiLine = False
        Me.txtDelDate.MultiLineSeperator = "ü"
        Me.txtDelDate.Name = "txtDelDate"
        Me.txtDelDate.Password = False
        Me.txtDelDate.RecordName = "GardX"
        Me.txtDelDate.SelectionStart = 0
        Me.txtDelDate.Size = New System.Drawing.Size(89, 26)
        Me.txtDelDate.Svmc = 0
        Me.txtDelDate.TabIndex = 38
        Me.txtDelDate.Type = DorleVo.DmsTextBox.DataType._Date
        Me.txtDelDate.Vmc = 1
        Me.txtDelDate.WordWrap = False
        '
        'txtRegDate
        '
        Me.txtRegDate.AIPrompt = ""
        Me.txtRegDate.Amc = 14
        Me.txtRegDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRegDate.DmsDataControl = Nothing
        Me.txtRegDate.IsModified = False
        Me.txtRegDate.IsSage = False
        Me.txtRegDate.Location = New System.Drawing.Point(488, 196)
        Me.txtRegDate.MultiLine = False
        Me.txtRegDate.MultiLineSeperator = "ü"
        Me.txtRegDate.Name = "txtRegDate"
        Me.txtRegDate.Password = False
        Me.txtRegDate.RecordName = "GardX"
        Me.txtRegDate.SelectionStart = 0
        Me.txtRegDate.Size = New System.Drawing.Size(89, 26)
        Me.txtRegDate.Svmc = 0
        Me.txtRegDate.TabIndex = 37
        Me.txtRegDate.Type = DorleVo.DmsTextBox.DataType._Date
        Me.txtRegDate.Vmc = 0
        Me.txtRegDate.WordWrap = False
        '
        'txtYear
        '
        Me.txtYear.AIPrompt = ""
        Me.txtYear.Amc = 13
        Me.txtYear.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtYear.DmsDataControl = Nothing
        Me.txtYear.IsModified = False
        Me.txtYear.IsSage = False
        Me.txtYear.Location = New System.Drawing.Point(488, 153)
        Me.txtYear.MultiLine = False
        Me.txtYear.MultiLineSeperator = "ü"
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Password = False
        Me.txtYear.RecordName = "GardX"
        Me.txtYear.SelectionStart = 0
        Me.txtYear.Size = New System.Drawing.Size(68, 26)
        Me.txtYear.Svmc = 0
        Me.txtYear.TabIndex = 36
        Me.txtYear.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtYear.Vmc = 0
        Me.txtYear.WordWrap = False
        '
        'txtCC
        '
        Me.txtCC.AIPrompt = ""
        Me.txtCC.Amc = 12
        Me.txtCC.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCC.DmsDataControl = Nothing
        Me.txtCC.IsModified = False
        Me.txtCC.IsSage = False
        Me.txtCC.Location = New System.Drawing.Point(455, 120)
        Me.txtCC.MultiLine = False
        Me.txtCC.MultiLineSeperator = "ü"
        Me.txtCC.Name = "txtCC"
        Me.txtCC.Password = False
        Me.txtCC.RecordName = "GardX"
        Me.txtCC.SelectionStart = 0
        Me.txtCC.Size = New System.Drawing.Size(310, 26)
        Me.txtCC.Svmc = 0
        Me.txtCC.TabIndex = 35
        Me.txtCC.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtCC.Vmc = 0
        Me.txtCC.WordWrap = False
        '
        'txtVIN
        '
        Me.txtVIN.AIPrompt = ""
        Me.txtVIN.Amc = 11
        Me.txtVIN.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtVIN.DmsDataControl = Nothing
        Me.txtVIN.IsModified = False
        Me.txtVIN.IsSage = False
        Me.txtVIN.Location = New System.Drawing.Point(455, 87)
        Me.txtVIN.MultiLine = False
        Me.txtVIN.MultiLineSeperator = "ü"
        Me.txtVIN.Name = "txtVIN"
        Me.txtVIN.Password = False
        Me.txtVIN.RecordName = "GardX"
        Me.txtVIN.SelectionStart = 0
        Me.txtVIN.Size = New System.Drawing.Size(310, 26)
        Me.txtVIN.Svmc = 0
        Me.txtVIN.TabIndex = 34
        Me.txtVIN.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtVIN.Vmc = 0
        Me.txtVIN.WordWrap = False
        '
        'txtModel
        '
        Me.txtModel.AIPrompt = ""
        Me.txtModel.Amc = 10
        Me.txtModel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtModel.DmsDataControl = Nothing
        Me.txtModel.IsModified = False
        Me.txtModel.IsSage = False
        Me.txtModel.Location = New System.Drawing.Point(455, 56)
        Me.txtModel.MultiLine = False
        Me.txtModel.MultiLineSeperator = "ü"
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Password = False
        Me.txtModel.RecordName = "GardX"
        Me.txtModel.SelectionStart = 0
        Me.txtModel.Size = New System.Drawing.Size(310, 26)
        Me.txtModel.Svmc = 0
        Me.txtModel.TabIndex = 33
        Me.txtModel.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtModel.Vmc = 0
        Me.txtModel.WordWrap = False
        '
        'txtMake
        '
        Me.txtMake.AIPrompt = ""
        Me.txtMake.Amc = 9
        Me.txtMake.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMake.DmsDataControl = Nothing
        Me.txtMake.IsModified = False
        Me.txtMake.IsSage = False
        Me.txtMake.Location = New System.Drawing.Point(455, 23)
        Me.txtMake.MultiLine = False
        Me.txtMake.MultiLineSeperator = "ü"
        Me.txtMake.Name = "txtMake"
        Me.txtMake.Password = False
        Me.txtMake.RecordName = "GardX"
        Me.txtMake.SelectionStart = 0
        Me.txtMake.Size = New System.Drawing.Size(310, 26)
        Me.txtMake.Svmc = 0
        Me.txtMake.TabIndex = 32
        Me.txtMake.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtMake.Vmc = 0
        Me.txtMake.WordWrap = False
        '
        'lblTyreType
        '
        Me.lblTyreType.AutoSize = True
        Me.lblTyreType.Location = New System.Drawing.Point(598, 237)
        Me.lblTyreType.Name = "lblTyreType"
        Me.lblTyreType.Size = New System.Drawing.Size(56, 13)
        Me.lblTyreType.TabIndex = 31
        Me.lblTyreType.Text = "Tyre Type"
        '
        'lblVehicleValue
        '
        Me.lblVehicleValue.AutoSize = True
        Me.lblVehicleValue.Location = New System.Drawing.Point(598, 153)
        Me.lblVehicleValue.Name = "lblVehicleValue"
        Me.lblVehicleValue.Size = New System.Drawing.Size(69, 13)
        Me.lblVehicleValue.TabIndex = 30
        Me.lblVehicleValue.Text = "Vehicle Value"
        '
        'lblMileage
        '
        Me.lblMileage.AutoSize = True
        Me.lblMileage.Location = New System.Drawing.Point(417, 287)
        Me.lblMileage.Name = "lblMileage"
        Me.lblMileage.Size = New System.Drawing.Size(43, 13)
        Me.lblMileage.TabIndex = 29
        Me.lblMileage.Text = "Mileage"
        '
        'lblDelDate
        '
        Me.lblDelDate.AutoSize = True
        Me.lblDelDate.Location = New System.Drawing.Point(417, 242)
        Me.lblDelDate.Name = "lblDelDate"
        Me.lblDelDate.Size = New System.Drawing.Size(48, 13)
        Me.lblDelDate.TabIndex = 28
        Me.lblDelDate.Text = "Del Date"
        '
        'lblRegDate
        '
        Me.lblRegDate.AutoSize = True
        Me.lblRegDate.Location = New System.Drawing.Point(417, 196)
        Me.lblRegDate.Name = "lblRegDate"
        Me.lblRegDate.Size = New System.Drawing.Size(52, 13)
        Me.lblRegDate.TabIndex = 27
        Me.lblRegDate.Text = "Reg Date"
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.Location = New System.Drawing.Point(417, 153)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(65, 13)
        Me.lblYear.TabIndex = 26
        Me.lblYear.Text = "Vehicle Year"
        '
        'lblCC
        '
        Me.lblCC.AutoSize = True
        Me.lblCC.Location = New System.Drawing.Point(417, 120)
        Me.lblCC.Name = "lblCC"
        Me.lblCC.Size = New System.Drawing.Size(21, 13)
        Me.lblCC.TabIndex = 25
        Me.lblCC.Text = "CC"
        '
        'lblVIN
        '
        Me.lblVIN.AutoSize = True
        Me.lblVIN.Location = New System.Drawing.Point(417, 87)
        Me.lblVIN.Name = "lblVIN"
        Me.lblVIN.Size = New System.Drawing.Size(24, 13)
        Me.lblVIN.TabIndex = 24
        Me.lblVIN.Text = "VIN"
        '
        'lblModel
        '
        Me.lblModel.AutoSize = True
        Me.lblModel.Location = New System.Drawing.Point(417, 56)
        Me.lblModel.Name = "lblModel"
        Me.lblModel.Size = New System.Drawing.Size(35, 13)
        Me.lblModel.TabIndex = 23
        Me.lblModel.Text = "Model"
        '
        'lblMake
        '
        Me.lblMake.AutoSize = True
        Me.lblMake.Location = New System.Drawing.Point(417, 23)
        Me.lblMake.Name = "lblMake"
        Me.lblMake.Size = New System.Drawing.Size(32, 13)
        Me.lblMake.TabIndex = 22
        Me.lblMake.Text = "Make"
        '
        'txtPostcode
        '
        Me.txtPostcode.AIPrompt = ""
        Me.txtPostcode.Amc = 8
        Me.txtPostcode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPostcode.DmsDataControl = Nothing
        Me.txtPostcode.IsModified = False
        Me.txtPostcode.IsSage = False
        Me.txtPostcode.Location = New System.Drawing.Point(91, 274)
        Me.txtPostcode.MultiLine = False
        Me.txtPostcode.MultiLineSeperator = "ü"
        Me.txtPostcode.Name = "txtPostcode"
        Me.txtPostcode.Password = False
        Me.txtPostcode.RecordName = "GardX"
        Me.txtPostcode.SelectionStart = 0
        Me.txtPostcode.Size = New System.Drawing.Size(310, 26)
        Me.txtPostcode.Svmc = 0
        Me.txtPostcode.TabIndex = 17
        Me.txtPostcode.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtPostcode.Vmc = 0
        Me.txtPostcode.WordWrap = False
        '
        'txtCity
        '
        Me.txtCity.AIPrompt = ""
        Me.txtCity.Amc = 7
        Me.txtCity.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCity.DmsDataControl = Nothing
        Me.txtCity.IsModified = False
        Me.txtCity.IsSage = False
        Me.txtCity.Location = New System.Drawing.Point(91, 241)
        Me.txtCity.MultiLine = False
        Me.txtCity.MultiLineSeperator = "ü"
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Password = False
        Me.txtCity.RecordName = "GardX"
        Me.txtCity.SelectionStart = 0
        Me.txtCity.Size = New System.Drawing.Size(310, 26)
        Me.txtCity.Svmc = 0
        Me.txtCity.TabIndex = 16
        Me.txtCity.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtCity.Vmc = 0
        Me.txtCity.WordWrap = False
        '
        'txtAddress3
        '
        Me.txtAddress3.AIPrompt = ""
        Me.txtAddress3.Amc = 6
        Me.txtAddress3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAddress3.DmsDataControl = Nothing
        Me.txtAddress3.IsModified = False
        Me.txtAddress3.IsSage = False
        Me.txtAddress3.Location = New System.Drawing.Point(91, 206)
        Me.txtAddress3.MultiLine = False
        Me.txtAddress3.MultiLineSeperator = "ü"
        Me.txtAddress3.Name = "txtAddress3"
        Me.txtAddress3.Password = False
        Me.txtAddress3.RecordName = "GardX"
        Me.txtAddress3.SelectionStart = 0
        Me.txtAddress3.Size = New System.Drawing.Size(310, 26)
        Me.txtAddress3.Svmc = 0
        Me.txtAddress3.TabIndex = 15
        Me.txtAddress3.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtAddress3.Vmc = 0
        Me.txtAddress3.WordWrap = False
        '
        'txtAddress2
        '
        Me.txtAddress2.AIPrompt = ""
        Me.txtAddress2.Amc = 5
        Me.txtAddress2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAddress2.DmsDataControl = Nothing
        Me.txtAddress2.IsModified = False
        Me.txtAddress2.IsSage = False
        Me.txtAddress2.Location = New System.Drawing.Point(91, 168)
        Me.txtAddress2.MultiLine = False
        Me.txtAddress2.MultiLineSeperator = "ü"
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Password = False
        Me.txtAddress2.RecordName = "GardX"
        Me.txtAddress2.SelectionStart = 0
        Me.txtAddress2.Size = New System.Drawing.Size(310, 26)
        Me.txtAddress2.Svmc = 0
        Me.txtAddress2.TabIndex = 14
        Me.txtAddress2.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtAddress2.Vmc = 0
        Me.txtAddress2.WordWrap = False
        '
        'txtAddress1
        '
        Me.txtAddress1.AIPrompt = ""
        Me.txtAddress1.Amc = 4
        Me.txtAddress1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAddress1.DmsDataControl = Nothing
        Me.txtAddress1.IsModified = False
        Me.txtAddress1.IsSage = False
        Me.txtAddress1.Location = New System.Drawing.Point(91, 136)
        Me.txtAddress1.MultiLine = False
        Me.txtAddress1.MultiLineSeperator = "ü"
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Password = False
        Me.txtAddress1.RecordName = "GardX"
        Me.txtAddress1.SelectionStart = 0
        Me.txtAddress1.Size = New System.Drawing.Size(310, 26)
        Me.txtAddress1.Svmc = 0
        Me.txtAddress1.TabIndex = 13
        Me.txtAddress1.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtAddress1.Vmc = 0
        Me.txtAddress1.WordWrap = False
        '
        'txtSurname
        '
        Me.txtSurname.AIPrompt = ""
        Me.txtSurname.Amc = 3
        Me.txtSurname.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSurname.DmsDataControl = Nothing
        Me.txtSurname.IsModified = False
        Me.txtSurname.IsSage = False
        Me.txtSurname.Location = New System.Drawing.Point(91, 94)
        Me.txtSurname.MultiLine = False
        Me.txtSurname.MultiLineSeperator = "ü"
        Me.txtSurname.Name = "txtSurname"
        Me.txtSurname.Password = False
        Me.txtSurname.RecordName = "GardX"
        Me.txtSurname.SelectionStart = 0
        Me.txtSurname.Size = New System.Drawing.Size(310, 26)
        Me.txtSurname.Svmc = 0
        Me.txtSurname.TabIndex = 12
        Me.txtSurname.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtSurname.Vmc = 3
        Me.txtSurname.WordWrap = False
        '
        'txtFirstName
        '
        Me.txtFirstName.AIPrompt = ""
        Me.txtFirstName.Amc = 2
        Me.txtFirstName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFirstName.DmsDataControl = Nothing
        Me.txtFirstName.IsModified = False
        Me.txtFirstName.IsSage = False
        Me.txtFirstName.Location = New System.Drawing.Point(91, 62)
        Me.txtFirstName.MultiLine = False
        Me.txtFirstName.MultiLineSeperator = "ü"
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Password = False
        Me.txtFirstName.RecordName = "GardX"
        Me.txtFirstName.SelectionStart = 0
        Me.txtFirstName.Size = New System.Drawing.Size(310, 26)
        Me.txtFirstName.Svmc = 0
        Me.txtFirstName.TabIndex = 11
        Me.txtFirstName.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtFirstName.Vmc = 2
        Me.txtFirstName.WordWrap = False
        '
        'lblPostcode
        '
        Me.lblPostcode.AutoSize = True
        Me.lblPostcode.Location = New System.Drawing.Point(3, 274)
        Me.lblPostcode.Name = "lblPostcode"
        Me.lblPostcode.Size = New System.Drawing.Size(56, 13)
        Me.lblPostcode.TabIndex = 10
        Me.lblPostcode.Text = "Post Code"
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.Location = New System.Drawing.Point(3, 241)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(26, 13)
        Me.lblCity.TabIndex = 9
        Me.lblCity.Text = "City"
        '
        'lblAddress3
        '
        Me.lblAddress3.AutoSize = True
        Me.lblAddress3.Location = New System.Drawing.Point(3, 206)
        Me.lblAddress3.Name = "lblAddress3"
        Me.lblAddress3.Size = New System.Drawing.Size(77, 13)
        Me.lblAddress3.TabIndex = 8
        Me.lblAddress3.Text = "Address Line 3"
        '
        'lblAddress2
        '
        Me.lblAddress2.AutoSize = True
        Me.lblAddress2.Location = New System.Drawing.Point(3, 168)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.Size = New System.Drawing.Size(77, 13)
        Me.lblAddress2.TabIndex = 7
        Me.lblAddress2.Text = "Address Line 2"
        '
        'lblAddress1
        '
        Me.lblAddress1.AutoSize = True
        Me.lblAddress1.Location = New System.Drawing.Point(3, 136)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Size = New System.Drawing.Size(77, 13)
        Me.lblAddress1.TabIndex = 6
        Me.lblAddress1.Text = "Address Line 1"
        '
        'lblSurname
        '
        Me.lblSurname.AutoSize = True
        Me.lblSurname.Location = New System.Drawing.Point(3, 93)
        Me.lblSurname.Name = "lblSurname"
        Me.lblSurname.Size = New System.Drawing.Size(49, 13)
        Me.lblSurname.TabIndex = 5
        Me.lblSurname.Text = "Surname"
        '
        'lblFirstName
        '
        Me.lblFirstName.AutoSize = True
        Me.lblFirstName.Location = New System.Drawing.Point(3, 62)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(58, 13)
        Me.lblFirstName.TabIndex = 4
        Me.lblFirstName.Text = "First Name"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.txtRetailPrice)
        Me.XtraTabPage3.Controls.Add(Me.txtClaimLimit)
        Me.XtraTabPage3.Controls.Add(Me.txtTerm)
        Me.XtraTabPage3.Controls.Add(Me.txtStartDate)
        Me.XtraTabPage3.Controls.Add(Me.txtSalesDate)
        Me.XtraTabPage3.Controls.Add(Me.txtPurchaseInitiated)
        Me.XtraTabPage3.Controls.Add(Me.txtProductName)
        Me.XtraTabPage3.Controls.Add(Me.Label1)
        Me.XtraTabPage3.Controls.Add(Me.lblClaimLimit)
        Me.XtraTabPage3.Controls.Add(Me.lblTerm)
        Me.XtraTabPage3.Controls.Add(Me.lblStartDate)
        Me.XtraTabPage3.Controls.Add(Me.lblSalesDate)
        Me.XtraTabPage3.Controls.Add(Me.lblPurchaseInitiated)
        Me.XtraTabPage3.Controls.Add(Me.lblProductName)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(803, 352)
        Me.XtraTabPage3.Text = "Product Details"
        '
        'txtRetailPrice
        '
        Me.txtRetailPrice.AIPrompt = ""
        Me.txtRetailPrice.Amc = 26
        Me.txtRetailPrice.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRetailPrice.DmsDataControl = Nothing
        Me.txtRetailPrice.IsModified = False
        Me.txtRetailPrice.IsSage = False
        Me.txtRetailPrice.Location = New System.Drawing.Point(129, 293)
        Me.txtRetailPrice.MultiLine = False
        Me.txtRetailPrice.MultiLineSeperator = "ü"
        Me.txtRetailPrice.Name = "txtRetailPrice"
        Me.txtRetailPrice.Password = False
        Me.txtRetailPrice.RecordName = "GardX"
        Me.txtRetailPrice.SelectionStart = 0
        Me.txtRetailPrice.Size = New System.Drawing.Size(91, 26)
        Me.txtRetailPrice.Svmc = 0
        Me.txtRetailPrice.TabIndex = 13
        Me.txtRetailPrice.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtRetailPrice.Vmc = 0
        Me.txtRetailPrice.WordWrap = False
        '
        'txtClaimLimit
        '
        Me.txtClaimLimit.AIPrompt = ""
        Me.txtClaimLimit.Amc = 25
        Me.txtClaimLimit.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtClaimLimit.DmsDataControl = Nothing
        Me.txtClaimLimit.IsModified = False
        Me.txtClaimLimit.IsSage = False
        Me.txtClaimLimit.Location = New System.Drawing.Point(129, 242)
        Me.txtClaimLimit.MultiLine = False
        Me.txtClaimLimit.MultiLineSeperator = "ü"
        Me.txtClaimLimit.Name = "txtClaimLimit"
        Me.txtClaimLimit.Password = False
        Me.txtClaimLimit.RecordName = "GardX"
        Me.txtClaimLimit.SelectionStart = 0
        Me.txtClaimLimit.Size = New System.Drawing.Size(91, 26)
        Me.txtClaimLimit.Svmc = 0
        Me.txtClaimLimit.TabIndex = 12
        Me.txtClaimLimit.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtClaimLimit.Vmc = 0
        Me.txtClaimLimit.WordWrap = False
        '
        'txtTerm
        '
        Me.txtTerm.AIPrompt = ""
        Me.txtTerm.Amc = 24
        Me.txtTerm.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTerm.DmsDataControl = Nothing
        Me.txtTerm.IsModified = False
        Me.txtTerm.IsSage = False
        Me.txtTerm.Location = New System.Drawing.Point(129, 197)
        Me.txtTerm.MultiLine = False
        Me.txtTerm.MultiLineSeperator = "ü"
        Me.txtTerm.Name = "txtTerm"
        Me.txtTerm.Password = False
        Me.txtTerm.RecordName = "GardX"
        Me.txtTerm.SelectionStart = 0
        Me.txtTerm.Size = New System.Drawing.Size(59, 26)
        Me.txtTerm.Svmc = 0
        Me.txtTerm.TabIndex = 11
        Me.txtTerm.Type = DorleVo.DmsTextBox.DataType._Integer
        Me.txtTerm.Vmc = 0
        Me.txtTerm.WordWrap = False
        '
        'txtStartDate
        '
        Me.txtStartDate.AIPrompt = ""
        Me.txtStartDate.Amc = 23
        Me.txtStartDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtStartDate.DmsDataControl = Nothing
        Me.txtStartDate.IsModified = False
        Me.txtStartDate.IsSage = False
        Me.txtStartDate.Location = New System.Drawing.Point(129, 159)
        Me.txtStartDate.MultiLine = False
        Me.txtStartDate.MultiLineSeperator = "ü"
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Password = False
        Me.txtStartDate.RecordName = "GardX"
        Me.txtStartDate.SelectionStart = 0
        Me.txtStartDate.Size = New System.Drawing.Size(112, 26)
        Me.txtStartDate.Svmc = 0
        Me.txtStartDate.TabIndex = 10
        Me.txtStartDate.Type = DorleVo.DmsTextBox.DataType._Date
        Me.txtStartDate.Vmc = 0
        Me.txtStartDate.WordWrap = False
        '
        'txtSalesDate
        '
        Me.txtSalesDate.AIPrompt = ""
        Me.txtSalesDate.Amc = 22
        Me.txtSalesDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSalesDate.DmsDataControl = Nothing
        Me.txtSalesDate.IsModified = False
        Me.txtSalesDate.IsSage = False
        Me.txtSalesDate.Location = New System.Drawing.Point(129, 125)
        Me.txtSalesDate.MultiLine = False
        Me.txtSalesDate.MultiLineSeperator = "ü"
        Me.txtSalesDate.Name = "txtSalesDate"
        Me.txtSalesDate.Password = False
        Me.txtSalesDate.RecordName = "GardX"
        Me.txtSalesDate.SelectionStart = 0
        Me.txtSalesDate.Size = New System.Drawing.Size(112, 26)
        Me.txtSalesDate.Svmc = 0
        Me.txtSalesDate.TabIndex = 9
        Me.txtSalesDate.Type = DorleVo.DmsTextBox.DataType._Date
        Me.txtSalesDate.Vmc = 0
        Me.txtSalesDate.WordWrap = False
        '
        'txtPurchaseInitiated
        '
        Me.txtPurchaseInitiated.AIPrompt = ""
        Me.txtPurchaseInitiated.Amc = 21
        Me.txtPurchaseInitiated.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPurchaseInitiated.DmsDataControl = Nothing
        Me.txtPurchaseInitiated.IsModified = False
        Me.txtPurchaseInitiated.IsSage = False
        Me.txtPurchaseInitiated.Location = New System.Drawing.Point(129, 92)
        Me.txtPurchaseInitiated.MultiLine = False
        Me.txtPurchaseInitiated.MultiLineSeperator = "ü"
        Me.txtPurchaseInitiated.Name = "txtPurchaseInitiated"
        Me.txtPurchaseInitiated.Password = False
        Me.txtPurchaseInitiated.RecordName = "GardX"
        Me.txtPurchaseInitiated.SelectionStart = 0
        Me.txtPurchaseInitiated.Size = New System.Drawing.Size(112, 26)
        Me.txtPurchaseInitiated.Svmc = 0
        Me.txtPurchaseInitiated.TabIndex = 8
        Me.txtPurchaseInitiated.Type = DorleVo.DmsTextBox.DataType._Date
        Me.txtPurchaseInitiated.Vmc = 0
        Me.txtPurchaseInitiated.WordWrap = False
        '
        'txtProductName
        '
        Me.txtProductName.AIPrompt = ""
        Me.txtProductName.Amc = 20
        Me.txtProductName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtProductName.DmsDataControl = Nothing
        Me.txtProductName.IsModified = False
        Me.txtProductName.IsSage = False
        Me.txtProductName.Location = New System.Drawing.Point(129, 46)
        Me.txtProductName.MultiLine = False
        Me.txtProductName.MultiLineSeperator = "ü"
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Password = False
        Me.txtProductName.RecordName = "GardX"
        Me.txtProductName.SelectionStart = 0
        Me.txtProductName.Size = New System.Drawing.Size(310, 26)
        Me.txtProductName.Svmc = 0
        Me.txtProductName.TabIndex = 7
        Me.txtProductName.Type = DorleVo.DmsTextBox.DataType._String
        Me.txtProductName.Vmc = 0
        Me.txtProductName.WordWrap = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 293)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Retail Price (inc VAT)"
        '
        'lblClaimLimit
        '
        Me.lblClaimLimit.AutoSize = True
        Me.lblClaimLimit.Location = New System.Drawing.Point(16, 242)
        Me.lblClaimLimit.Name = "lblClaimLimit"
        Me.lblClaimLimit.Size = New System.Drawing.Size(56, 13)
        Me.lblClaimLimit.TabIndex = 5
        Me.lblClaimLimit.Text = "Claim Limit"
        '
        'lblTerm
        '
        Me.lblTerm.AutoSize = True
        Me.lblTerm.Location = New System.Drawing.Point(16, 197)
        Me.lblTerm.Name = "lblTerm"
        Me.lblTerm.Size = New System.Drawing.Size(77, 13)
        Me.lblTerm.TabIndex = 4
        Me.lblTerm.Text = "Term (Months)"
        '
        'lblStartDate
        '
        Me.lblStartDate.AutoSize = True
        Me.lblStartDate.Location = New System.Drawing.Point(16, 159)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(57, 13)
        Me.lblStartDate.TabIndex = 3
        Me.lblStartDate.Text = "Start Date"
        '
        'lblSalesDate
        '
        Me.lblSalesDate.AutoSize = True
        Me.lblSalesDate.Location = New System.Drawing.Point(16, 124)
        Me.lblSalesDate.Name = "lblSalesDate"
        Me.lblSalesDate.Size = New System.Drawing.Size(58, 13)
        Me.lblSalesDate.TabIndex = 2
        Me.lblSalesDate.Text = "Sales Date"
        '
        'lblPurchaseInitiated
        '
        Me.lblPurchaseInitiated.AutoSize = True
        Me.lblPurchaseInitiated.Location = New System.Drawing.Point(16, 92)
        Me.lblPurchaseInitiated.Name = "lblPurchaseInitiated"
        Me.lblPurchaseInitiated.Size = New System.Drawing.Size(94, 13)
        Me.lblPurchaseInitiated.TabIndex = 1
        Me.lblPurchaseInitiated.Text = "Purchase Initiated"
        '
        'lblProductName
        '
        Me.lblProductName.AutoSize = True
        Me.lblProductName.Location = New System.Drawing.Point(16, 46)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(74, 13)
        Me.lblProductName.TabIndex = 0
        Me.lblProductName.Text = "Product Name"
        '
        'btnRegister
        '
        Me.btnRegister.Location = New System.Drawing.Point(742, 415)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(75, 23)
        Me.btnRegister.TabIndex = 5
        Me.btnRegister.Text = "Register"
        Me.btnRegister.UseVisualStyleBackColor = True
        '
        'frmGardXRegister
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(844, 450)
        Me.Controls.Add(Me.btnRegister)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmGardXRegister.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmGardXRegister"
        Me.Text = "frmGardXRegister"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.XtraTabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnRegister, 0)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtCompanyName As DorleVo.DmsTextBox
    Friend WithEvents lblCompanyName As Label
    Friend WithEvents XtraTabControl1 As DorleVo.NavTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnRegister As Button
    Friend WithEvents lblAddress3 As Label
    Friend WithEvents lblAddress2 As Label
    Friend WithEvents lblAddress1 As Label
    Friend WithEvents lblSurname As Label
    Friend WithEvents lblFirstName As Label
    Friend WithEvents txtFirstName As DorleVo.DmsTextBox
    Friend WithEvents lblPostcode As Label
    Friend WithEvents lblCity As Label
    Friend WithEvents txtAddress3 As DorleVo.DmsTextBox
    Friend WithEvents txtAddress2 As DorleVo.DmsTextBox
    Friend WithEvents txtAddress1 As DorleVo.DmsTextBox
    Friend WithEvents txtSurname As DorleVo.DmsTextBox
    Friend WithEvents txtCity As DorleVo.DmsTextBox
    Friend WithEvents txtPostcode As DorleVo.DmsTextBox
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblVehicleType As Label
    Friend WithEvents cbVehicleType As DorleVo.DmsComboBox
    Friend WithEvents cbTyreType As DorleVo.DmsComboBox
    Friend WithEvents txtVehicleValue As DorleVo.DmsTextBox
    Friend WithEvents txtMileage As DorleVo.DmsTextBox
    Friend WithEvents txtDelDate As DorleVo.DmsTextBox
    Friend WithEvents txtRegDate As DorleVo.DmsTextBox
    Friend WithEvents txtYear As DorleVo.DmsTextBox
    Friend WithEvents txtCC As DorleVo.DmsTextBox
    Friend WithEvents txtVIN As DorleVo.DmsTextBox
    Friend WithEvents txtModel As DorleVo.DmsTextBox
    Friend WithEvents txtMake As DorleVo.DmsTextBox
    Friend WithEvents lblTyreType As Label
    Friend WithEvents lblVehicleValue As Label
    Friend WithEvents lblMileage As Label
    Friend WithEvents lblDelDate As Label
    Friend WithEvents lblRegDate As Label
    Friend WithEvents lblYear As Label
    Friend WithEvents lblCC As Label
    Friend WithEvents lblVIN As Label
    Friend WithEvents lblModel As Label
    Friend WithEvents lblMake As Label
    Friend WithEvents lblStartDate As Label
    Friend WithEvents lblSalesDate As Label
    Friend WithEvents lblPurchaseInitiated As Label
    Friend WithEvents lblProductName As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblClaimLimit As Label
    Friend WithEvents lblTerm As Label
    Friend WithEvents txtStartDate As DorleVo.DmsTextBox
    Friend WithEvents txtSalesDate As DorleVo.DmsTextBox
    Friend WithEvents txtPurchaseInitiated As DorleVo.DmsTextBox
    Friend WithEvents txtProductName As DorleVo.DmsTextBox
    Friend WithEvents txtRetailPrice As DorleVo.DmsTextBox
    Friend WithEvents txtClaimLimit As DorleVo.DmsTextBox
    Friend WithEvents txtTerm As DorleVo.DmsTextBox
End Class
