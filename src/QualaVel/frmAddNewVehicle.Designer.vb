<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddNewVehicle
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

    Friend WithEvents lblBoatName As DorleVo.DmsLabel
    Friend WithEvents dmsTxtBoatName As DorleVo.DmsTextBox
    Friend WithEvents BtnBuildVehicleWithCapService As DorleVo.DmsButton
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents txtVehicle As DorleVo.DmsModel
    Friend WithEvents ComboTrim As System.Windows.Forms.ComboBox
    Friend WithEvents txtOrderNo As DorleVo.DmsTextBox
    Friend WithEvents txtDate As DorleVo.DmsTextBox
    Friend WithEvents txtCreate As DorleVo.DmsButton
    Friend WithEvents lookupColour As DorleVo.DmsLookup
    Friend WithEvents lblDateDue As DorleVo.DmsLabel
    Friend WithEvents lblOrderNo As DorleVo.DmsLabel
    Friend WithEvents lblSupplier As DorleVo.DmsLabel
    Friend WithEvents txtSupplier As DorleVo.DmsAccountList
    Friend WithEvents lblQty As DorleVo.DmsLabel
    Friend WithEvents txtQty As DorleVo.DmsTextBox
    Friend WithEvents txtOurOrderNo As DorleVo.DmsTextBox
    Friend WithEvents lblOurOrderNo As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents btnLookup As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddNewVehicle))
        Dim DmsCallParameters1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.lblDateDue = New DorleVo.DmsLabel()
        Me.lblOrderNo = New DorleVo.DmsLabel()
        Me.lblSupplier = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.txtVehicle = New DorleVo.DmsModel()
        Me.ComboTrim = New System.Windows.Forms.ComboBox()
        Me.txtOrderNo = New DorleVo.DmsTextBox()
        Me.txtDate = New DorleVo.DmsTextBox()
        Me.txtCreate = New DorleVo.DmsButton()
        Me.txtSupplier = New DorleVo.DmsAccountList()
        Me.lookupColour = New DorleVo.DmsLookup()
        Me.lblQty = New DorleVo.DmsLabel()
        Me.txtQty = New DorleVo.DmsTextBox()
        Me.txtOurOrderNo = New DorleVo.DmsTextBox()
        Me.lblOurOrderNo = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.btnLookup = New DorleVo.DmsButton()
        Me.lblBoatName = New DorleVo.DmsLabel()
        Me.dmsTxtBoatName = New DorleVo.DmsTextBox()
        Me.BtnBuildVehicleWithCapService = New DorleVo.DmsButton()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.rptFactOpts = New DorleVo.DmsReport()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        'lblDateDue
        '
        Me.lblDateDue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDateDue.ImageAlign = Nothing
        Me.lblDateDue.Location = New System.Drawing.Point(24, 411)
        Me.lblDateDue.Name = "lblDateDue"
        Me.lblDateDue.Size = New System.Drawing.Size(45, 13)
        Me.lblDateDue.TabIndex = 4
        Me.lblDateDue.Text = "Date Due"
        Me.lblDateDue.TextAlign = Nothing
        '
        'lblOrderNo
        '
        Me.lblOrderNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOrderNo.ImageAlign = Nothing
        Me.lblOrderNo.Location = New System.Drawing.Point(24, 24)
        Me.lblOrderNo.Name = "lblOrderNo"
        Me.lblOrderNo.Size = New System.Drawing.Size(64, 13)
        Me.lblOrderNo.TabIndex = 5
        Me.lblOrderNo.Text = "Suppliers Ref"
        Me.lblOrderNo.TextAlign = Nothing
        '
        'lblSupplier
        '
        Me.lblSupplier.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSupplier.ImageAlign = Nothing
        Me.lblSupplier.Location = New System.Drawing.Point(24, 379)
        Me.lblSupplier.Name = "lblSupplier"
        Me.lblSupplier.Size = New System.Drawing.Size(38, 13)
        Me.lblSupplier.TabIndex = 6
        Me.lblSupplier.Text = "Supplier"
        Me.lblSupplier.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(24, 347)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Trim"
        Me.Label7.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(24, 315)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Colour"
        Me.Label8.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(24, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Factory Options"
        Me.Label9.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(24, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Vehicle"
        Me.Label10.TextAlign = Nothing
        '
        'txtVehicle
        '
        Me.txtVehicle.Amc = 1
        Me.txtVehicle.BackColor = System.Drawing.Color.Transparent
        Me.txtVehicle.Boat = False
        Me.txtVehicle.Caravan = False
        Me.txtVehicle.DmsDataControl = Nothing
        Me.txtVehicle.Location = New System.Drawing.Point(152, 56)
        Me.txtVehicle.MultiValued = False
        Me.txtVehicle.Name = "txtVehicle"
        Me.txtVehicle.PriceListOnly = True
        Me.txtVehicle.ReadOnly = False
        Me.txtVehicle.RecordName = "tmpVehicle"
        Me.txtVehicle.Size = New System.Drawing.Size(560, 24)
        Me.txtVehicle.Svmc = 0
        Me.txtVehicle.TabIndex = 2
        Me.txtVehicle.VehicleType = Nothing
        Me.txtVehicle.ViewOnly = False
        Me.txtVehicle.Vmc = 0
        '
        'ComboTrim
        '
        Me.ComboTrim.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTrim.Enabled = False
        Me.ComboTrim.Location = New System.Drawing.Point(152, 347)
        Me.ComboTrim.Name = "ComboTrim"
        Me.ComboTrim.Size = New System.Drawing.Size(295, 21)
        Me.ComboTrim.TabIndex = 4
        '
        'txtOrderNo
        '
        Me.txtOrderNo.Amc = 6
        Me.txtOrderNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrderNo.Appearance.Options.UseFont = True
        Me.txtOrderNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOrderNo.DmsDataControl = Nothing
        Me.txtOrderNo.IsModified = False
        Me.txtOrderNo.IsSage = False
        Me.txtOrderNo.Location = New System.Drawing.Point(152, 24)
        Me.txtOrderNo.MultiLine = False
        Me.txtOrderNo.MultiLineSeperator = "ü"
        Me.txtOrderNo.Name = "txtOrderNo"
        Me.txtOrderNo.Password = False
        Me.txtOrderNo.RecordName = "tmpVehicle"
        Me.txtOrderNo.SelectionStart = 0
        Me.txtOrderNo.Size = New System.Drawing.Size(176, 24)
        Me.txtOrderNo.Svmc = 0
        Me.txtOrderNo.TabIndex = 1
        Me.txtOrderNo.Type = DorleVo.DmsTextBox.DataType.CharacterString
        Me.txtOrderNo.Vmc = 0
        '
        'txtDate
        '
        Me.txtDate.Amc = 7
        Me.txtDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.Appearance.Options.UseFont = True
        Me.txtDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDate.DmsDataControl = Nothing
        Me.txtDate.IsModified = False
        Me.txtDate.IsSage = False
        Me.txtDate.Location = New System.Drawing.Point(152, 411)
        Me.txtDate.MultiLine = False
        Me.txtDate.MultiLineSeperator = "ü"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Password = False
        Me.txtDate.RecordName = "tmpVehicle"
        Me.txtDate.SelectionStart = 0
        Me.txtDate.Size = New System.Drawing.Size(176, 24)
        Me.txtDate.Svmc = 0
        Me.txtDate.TabIndex = 7
        Me.txtDate.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.txtDate.Vmc = 0
        '
        'txtCreate
        '
        Me.txtCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCreate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreate.Appearance.Options.UseFont = True
        Me.txtCreate.DefaultButton = True
        Me.txtCreate.DmsDataControl = Nothing
        Me.txtCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtCreate.Location = New System.Drawing.Point(620, 532)
        Me.txtCreate.Name = "txtCreate"
        Me.txtCreate.Size = New System.Drawing.Size(111, 40)
        Me.txtCreate.TabIndex = 8
        Me.txtCreate.Text = "&Create"
        Me.txtCreate.UseVisualStyleBackColor = False
        '
        'txtSupplier
        '
        Me.txtSupplier.AllCompanies = False
        Me.txtSupplier.Amc = 5
        Me.txtSupplier.DmsDataControl = Nothing
        Me.txtSupplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSupplier.Location = New System.Drawing.Point(152, 379)
        Me.txtSupplier.MinimumSize = New System.Drawing.Size(228, 0)
        Me.txtSupplier.Name = "txtSupplier"
        Me.txtSupplier.RecordName = "tmpVehicle"
        Me.txtSupplier.Size = New System.Drawing.Size(295, 24)
        Me.txtSupplier.Svmc = 0
        Me.txtSupplier.TabIndex = 5
        Me.txtSupplier.Type = DorleVo.DmsAccountList.AccountType.VehicleSuppliersAcCode
        Me.txtSupplier.Vmc = 0
        '
        'lookupColour
        '
        Me.lookupColour.AllowCreate = True
        Me.lookupColour.Amc = 3
        Me.lookupColour.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupColour.Appearance.Options.UseFont = True
        Me.lookupColour.DefaultValue = Nothing
        Me.lookupColour.Description = Nothing
        Me.lookupColour.DmsDataControl = Nothing
        Me.lookupColour.DmsRecordName = "tmpVehicle"
        Me.lookupColour.Enabled = False
        Me.lookupColour.IsCompany = False
        Me.lookupColour.Location = New System.Drawing.Point(152, 315)
        Me.lookupColour.LookupAmc = "1"
        Me.lookupColour.LookupFileName = "MODEL.DATA"
        Me.lookupColour.LookupItemName = Nothing
        Me.lookupColour.Name = "lookupColour"
        Me.lookupColour.Size = New System.Drawing.Size(329, 24)
        Me.lookupColour.Svmc = 0
        Me.lookupColour.TabIndex = 3
        Me.lookupColour.Value = Nothing
        Me.lookupColour.Vmc = 0
        '
        'lblQty
        '
        Me.lblQty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblQty.ImageAlign = Nothing
        Me.lblQty.Location = New System.Drawing.Point(24, 447)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New System.Drawing.Size(56, 13)
        Me.lblQty.TabIndex = 11
        Me.lblQty.Text = "Qty to Add "
        Me.lblQty.TextAlign = Nothing
        '
        'txtQty
        '
        Me.txtQty.Amc = 8
        Me.txtQty.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.Appearance.Options.UseFont = True
        Me.txtQty.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtQty.DmsDataControl = Nothing
        Me.txtQty.IsModified = False
        Me.txtQty.IsSage = False
        Me.txtQty.Location = New System.Drawing.Point(152, 447)
        Me.txtQty.MultiLine = False
        Me.txtQty.MultiLineSeperator = "ü"
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Password = False
        Me.txtQty.RecordName = "tmpVehicle"
        Me.txtQty.SelectionStart = 0
        Me.txtQty.Size = New System.Drawing.Size(176, 24)
        Me.txtQty.Svmc = 0
        Me.txtQty.TabIndex = 12
        Me.txtQty.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtQty.Vmc = 0
        '
        'txtOurOrderNo
        '
        Me.txtOurOrderNo.Amc = 9
        Me.txtOurOrderNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOurOrderNo.Appearance.Options.UseFont = True
        Me.txtOurOrderNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOurOrderNo.DmsDataControl = Nothing
        Me.txtOurOrderNo.IsModified = False
        Me.txtOurOrderNo.IsSage = False
        Me.txtOurOrderNo.Location = New System.Drawing.Point(152, 479)
        Me.txtOurOrderNo.MultiLine = False
        Me.txtOurOrderNo.MultiLineSeperator = "ü"
        Me.txtOurOrderNo.Name = "txtOurOrderNo"
        Me.txtOurOrderNo.Password = False
        Me.txtOurOrderNo.RecordName = "tmpVehicle"
        Me.txtOurOrderNo.SelectionStart = 0
        Me.txtOurOrderNo.Size = New System.Drawing.Size(176, 24)
        Me.txtOurOrderNo.Svmc = 0
        Me.txtOurOrderNo.TabIndex = 14
        Me.txtOurOrderNo.TabStop = False
        Me.txtOurOrderNo.Type = DorleVo.DmsTextBox.DataType.CharacterString
        Me.txtOurOrderNo.Vmc = 0
        '
        'lblOurOrderNo
        '
        Me.lblOurOrderNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOurOrderNo.ImageAlign = Nothing
        Me.lblOurOrderNo.Location = New System.Drawing.Point(24, 479)
        Me.lblOurOrderNo.Name = "lblOurOrderNo"
        Me.lblOurOrderNo.Size = New System.Drawing.Size(65, 13)
        Me.lblOurOrderNo.TabIndex = 13
        Me.lblOurOrderNo.Text = "Our Order No"
        Me.lblOurOrderNo.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 10
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(21, 511)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Generate Purchase Order"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "tmpVehicle"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(184, 20)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 15
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'btnLookup
        '
        Me.btnLookup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLookup.Appearance.Options.UseFont = True
        Me.btnLookup.DefaultButton = False
        Me.btnLookup.DmsDataControl = Nothing
        Me.btnLookup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLookup.Location = New System.Drawing.Point(352, 24)
        Me.btnLookup.Name = "btnLookup"
        Me.btnLookup.Size = New System.Drawing.Size(75, 23)
        Me.btnLookup.TabIndex = 16
        Me.btnLookup.Text = "Lookup"
        Me.btnLookup.UseVisualStyleBackColor = False
        '
        'lblBoatName
        '
        Me.lblBoatName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBoatName.ImageAlign = Nothing
        Me.lblBoatName.Location = New System.Drawing.Point(24, 543)
        Me.lblBoatName.Name = "lblBoatName"
        Me.lblBoatName.Size = New System.Drawing.Size(52, 13)
        Me.lblBoatName.TabIndex = 134
        Me.lblBoatName.Text = "Boat Name"
        Me.lblBoatName.TextAlign = "MiddleRight"
        Me.lblBoatName.Visible = False
        '
        'dmsTxtBoatName
        '
        Me.dmsTxtBoatName.Amc = 14
        Me.dmsTxtBoatName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtBoatName.Appearance.Options.UseFont = True
        Me.dmsTxtBoatName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtBoatName.DmsDataControl = Nothing
        Me.dmsTxtBoatName.IsModified = False
        Me.dmsTxtBoatName.IsSage = False
        Me.dmsTxtBoatName.Location = New System.Drawing.Point(152, 543)
        Me.dmsTxtBoatName.MultiLine = False
        Me.dmsTxtBoatName.MultiLineSeperator = "ü"
        Me.dmsTxtBoatName.Name = "dmsTxtBoatName"
        Me.dmsTxtBoatName.Password = False
        Me.dmsTxtBoatName.RecordName = "tmpVehicle"
        Me.dmsTxtBoatName.SelectionStart = 0
        Me.dmsTxtBoatName.Size = New System.Drawing.Size(176, 24)
        Me.dmsTxtBoatName.Svmc = 0
        Me.dmsTxtBoatName.TabIndex = 133
        Me.dmsTxtBoatName.Type = DorleVo.DmsTextBox.DataType.Alphanumeric
        Me.dmsTxtBoatName.Visible = False
        Me.dmsTxtBoatName.Vmc = 0
        '
        'BtnBuildVehicleWithCapService
        '
        Me.BtnBuildVehicleWithCapService.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnBuildVehicleWithCapService.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuildVehicleWithCapService.Appearance.Options.UseFont = True
        Me.BtnBuildVehicleWithCapService.DefaultButton = True
        Me.BtnBuildVehicleWithCapService.DmsDataControl = Nothing
        Me.BtnBuildVehicleWithCapService.Enabled = False
        Me.BtnBuildVehicleWithCapService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBuildVehicleWithCapService.Location = New System.Drawing.Point(634, 27)
        Me.BtnBuildVehicleWithCapService.Name = "BtnBuildVehicleWithCapService"
        Me.BtnBuildVehicleWithCapService.Size = New System.Drawing.Size(78, 23)
        Me.BtnBuildVehicleWithCapService.TabIndex = 135
        Me.BtnBuildVehicleWithCapService.Text = "Build Vehicle"
        Me.BtnBuildVehicleWithCapService.UseVisualStyleBackColor = False
        '
        'rptFactOpts
        '
        Me.rptFactOpts.AllowColumnMove = True
        Me.rptFactOpts.AllowSort = True
        Me.rptFactOpts.AllowUpdate = False
        Me.rptFactOpts.AllowUpdateOnBlur = False
        Me.rptFactOpts.AlternatingRows = False
        Me.rptFactOpts.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptFactOpts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptFactOpts.Appearance.Options.UseBorderColor = True
        Me.rptFactOpts.Appearance.Options.UseFont = True
        Me.rptFactOpts.AutoFilter = True
        Me.rptFactOpts.CaptionHeight = 0
        Me.rptFactOpts.CollapseColor = System.Drawing.Color.Empty
        Me.rptFactOpts.ComboBoxSource = Nothing
        Me.rptFactOpts.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptFactOpts.DataMember = ""
        Me.rptFactOpts.DataSource = Nothing
        Me.rptFactOpts.DataView = Nothing
        DmsCallParameters1.NoEvents = False
        DmsCallParameters1.OperatingSilent = False
        DmsCallParameters1.SessionId = ""
        Me.rptFactOpts.DmsDataControl = DmsCallParameters1
        Me.rptFactOpts.ExpandColor = System.Drawing.Color.Empty
        Me.rptFactOpts.ExportInProgress = False
        Me.rptFactOpts.FetchRowStyles = False
        Me.rptFactOpts.FilterBar = False
        Me.rptFactOpts.GroupBar = False
        Me.rptFactOpts.GroupByCaption = Nothing
        Me.rptFactOpts.GroupSummary = DorleVo.DmsReport.GroupFooterMode.AutoCalc
        Me.rptFactOpts.Heading = Nothing
        Me.rptFactOpts.Location = New System.Drawing.Point(152, 92)
        Me.rptFactOpts.LookupDataSource = Nothing
        Me.rptFactOpts.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptFactOpts.MarqueeStyle = Nothing
        Me.rptFactOpts.MultiSelect = False
        Me.rptFactOpts.Name = "rptFactOpts"
        Me.rptFactOpts.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptFactOpts.ScrollTrack = False
        Me.rptFactOpts.ShowSelectedCell = True
        Me.rptFactOpts.Size = New System.Drawing.Size(560, 212)
        Me.rptFactOpts.SourceDataView = Nothing
        Me.rptFactOpts.TabIndex = 136
        Me.rptFactOpts.ToolTipController = Nothing
        Me.rptFactOpts.WrapCellPointer = False
        '
        'frmAddNewVehicle
        '
        Me.AcceptButton = Me.txtCreate
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(752, 594)
        Me.Controls.Add(Me.rptFactOpts)
        Me.Controls.Add(Me.BtnBuildVehicleWithCapService)
        Me.Controls.Add(Me.lblBoatName)
        Me.Controls.Add(Me.dmsTxtBoatName)
        Me.Controls.Add(Me.btnLookup)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.txtOurOrderNo)
        Me.Controls.Add(Me.lblOurOrderNo)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.lblQty)
        Me.Controls.Add(Me.lookupColour)
        Me.Controls.Add(Me.txtSupplier)
        Me.Controls.Add(Me.txtCreate)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.txtOrderNo)
        Me.Controls.Add(Me.ComboTrim)
        Me.Controls.Add(Me.txtVehicle)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblSupplier)
        Me.Controls.Add(Me.lblOrderNo)
        Me.Controls.Add(Me.lblDateDue)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmAddNewVehicle.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmAddNewVehicle"
        Me.Text = "Add New Vehicle"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.lblDateDue, 0)
        Me.Controls.SetChildIndex(Me.lblOrderNo, 0)
        Me.Controls.SetChildIndex(Me.lblSupplier, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.txtVehicle, 0)
        Me.Controls.SetChildIndex(Me.ComboTrim, 0)
        Me.Controls.SetChildIndex(Me.txtOrderNo, 0)
        Me.Controls.SetChildIndex(Me.txtDate, 0)
        Me.Controls.SetChildIndex(Me.txtCreate, 0)
        Me.Controls.SetChildIndex(Me.txtSupplier, 0)
        Me.Controls.SetChildIndex(Me.lookupColour, 0)
        Me.Controls.SetChildIndex(Me.lblQty, 0)
        Me.Controls.SetChildIndex(Me.txtQty, 0)
        Me.Controls.SetChildIndex(Me.lblOurOrderNo, 0)
        Me.Controls.SetChildIndex(Me.txtOurOrderNo, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.btnLookup, 0)
        Me.Controls.SetChildIndex(Me.dmsTxtBoatName, 0)
        Me.Controls.SetChildIndex(Me.lblBoatName, 0)
        Me.Controls.SetChildIndex(Me.BtnBuildVehicleWithCapService, 0)
        Me.Controls.SetChildIndex(Me.rptFactOpts, 0)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents rptFactOpts As DorleVo.DmsReport
End Class
