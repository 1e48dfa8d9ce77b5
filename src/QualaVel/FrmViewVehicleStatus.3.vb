Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTab
Imports TalvoTia
Imports PrideRel.ucLookupPopup
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports DorleVo.DmsTextBox
Imports GalnoTra.ucPurchaseAccountingLines
Imports GalnoTra.ucSaleAccountingLines
Imports QualaVel.qualaVelTraderCorpCalculator
Imports DorleVo
Imports EvlaTo.clsMakeModelDesc
Imports DmsObjects.PropertiesValues
Partial Public Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        txtPxSettlementFinanceCo.RecordName = "Vehicle"
        txtPxSettlementFinanceCo.SelectionStart = CType(0, Object)
        Me.txtPxSettlementFinanceCo.Size = New System.Drawing.Size(296, 24)
        txtPxSettlementFinanceCo.Svmc = 0
        Me.txtPxSettlementFinanceCo.TabIndex = 56
        txtPxSettlementFinanceCo.Type = DorleVo.DmsTextBox.DataType.NoControl
        txtPxSettlementFinanceCo.Vmc = 1
        txtPxSettlementFinanceCo.WordWrap = False
        '
        'txtPxSIV
        '
        Me.txtPxSIV.AIPrompt = ""
        txtPxSIV.Amc = 86
        Me.txtPxSIV.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxSIV.Appearance.Options.UseFont = True
        Me.txtPxSIV.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtPxSIV.DmsDataControl = Nothing
        txtPxSIV.Enabled = False
        txtPxSIV.HintText = ""
        txtPxSIV.IsModified = False
        txtPxSIV.IsSage = False
        Me.txtPxSIV.Location = New System.Drawing.Point(136, 217)
        txtPxSIV.MultiLine = False
        txtPxSIV.MultiLineSeperator = "ü"
        Me.txtPxSIV.Name = "txtPxSIV"
        Me.txtPxSIV.Padding = New System.Windows.Forms.Padding(1)
        txtPxSIV.Password = False
        txtPxSIV.ReadOnly = True
        txtPxSIV.RecordName = "Vehicle"
        txtPxSIV.SelectionStart = CType(0, Object)
        Me.txtPxSIV.Size = New System.Drawing.Size(97, 24)
        txtPxSIV.Svmc = 0
        Me.txtPxSIV.TabIndex = 54
        txtPxSIV.Type = DorleVo.DmsTextBox.DataType.Money
        txtPxSIV.Vmc = 1
        txtPxSIV.WordWrap = False
        '
        'txtPxPurchasePrice
        '
        Me.txtPxPurchasePrice.AIPrompt = ""
        txtPxPurchasePrice.Amc = 85
        Me.txtPxPurchasePrice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxPurchasePrice.Appearance.Options.UseFont = True
        Me.txtPxPurchasePrice.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtPxPurchasePrice.DmsDataControl = Nothing
        txtPxPurchasePrice.Enabled = False
        txtPxPurchasePrice.HintText = ""
        txtPxPurchasePrice.IsModified = False
        txtPxPurchasePrice.IsSage = False
        Me.txtPxPurchasePrice.Location = New System.Drawing.Point(136, 187)
        txtPxPurchasePrice.MultiLine = False
        txtPxPurchasePrice.MultiLineSeperator = "ü"
        Me.txtPxPurchasePrice.Name = "txtPxPurchasePrice"
        Me.txtPxPurchasePrice.Padding = New System.Windows.Forms.Padding(1)
        txtPxPurchasePrice.Password = False
        txtPxPurchasePrice.ReadOnly = True
        txtPxPurchasePrice.RecordName = "Vehicle"
        txtPxPurchasePrice.SelectionStart = CType(0, Object)
        Me.txtPxPurchasePrice.Size = New System.Drawing.Size(97, 24)
        txtPxPurchasePrice.Svmc = 0
        Me.txtPxPurchasePrice.TabIndex = 53
        txtPxPurchasePrice.Type = DorleVo.DmsTextBox.DataType.Money
        txtPxPurchasePrice.Vmc = 1
        txtPxPurchasePrice.WordWrap = False
        '
        'PxStatus
        '
        Me.PxStatus.AIPrompt = ""
        PxStatus.Amc = 84
        Me.PxStatus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PxStatus.Appearance.Options.UseFont = True
        Me.PxStatus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        PxStatus.DmsDataControl = Nothing
        PxStatus.Enabled = False
        PxStatus.HintText = ""
        PxStatus.IsModified = False
        PxStatus.IsSage = False
        Me.PxStatus.Location = New System.Drawing.Point(136, 158)
        PxStatus.MultiLine = False
        PxStatus.MultiLineSeperator = "ü"
        Me.PxStatus.Name = "PxStatus"
        Me.PxStatus.Padding = New System.Windows.Forms.Padding(1)
        PxStatus.Password = False
        PxStatus.ReadOnly = True
        PxStatus.RecordName = "Vehicle"
        PxStatus.SelectionStart = CType(0, Object)
        Me.PxStatus.Size = New System.Drawing.Size(152, 24)
        PxStatus.Svmc = 0
        Me.PxStatus.TabIndex = 50
        PxStatus.Type = DorleVo.DmsTextBox.DataType.NoControl
        PxStatus.Vmc = 1
        PxStatus.WordWrap = False
        '
        'txtPxReg
        '
        Me.txtPxReg.AIPrompt = ""
        txtPxReg.Amc = 83
        Me.txtPxReg.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxReg.Appearance.Options.UseFont = True
        Me.txtPxReg.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtPxReg.DmsDataControl = Nothing
        txtPxReg.Enabled = False
        txtPxReg.HintText = ""
        txtPxReg.IsModified = False
        txtPxReg.IsSage = False
        Me.txtPxReg.Location = New System.Drawing.Point(136, 104)
        txtPxReg.MultiLine = False
        txtPxReg.MultiLineSeperator = "ü"
        Me.txtPxReg.Name = "txtPxReg"
        Me.txtPxReg.Padding = New System.Windows.Forms.Padding(1)
        txtPxReg.Password = False
        txtPxReg.ReadOnly = True
        txtPxReg.RecordName = "Vehicle"
        txtPxReg.SelectionStart = CType(0, Object)
        Me.txtPxReg.Size = New System.Drawing.Size(97, 25)
        txtPxReg.Svmc = 0
        Me.txtPxReg.TabIndex = 47
        txtPxReg.Type = DorleVo.DmsTextBox.DataType.NoControl
        txtPxReg.Vmc = 1
        txtPxReg.WordWrap = False
        '
        'txtPxModel
        '
        Me.txtPxModel.AIPrompt = ""
        txtPxModel.Amc = 82
        Me.txtPxModel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxModel.Appearance.Options.UseFont = True
        Me.txtPxModel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtPxModel.DmsDataControl = Nothing
        txtPxModel.Enabled = False
        txtPxModel.HintText = ""
        txtPxModel.IsModified = False
        txtPxModel.IsSage = False
        Me.txtPxModel.Location = New System.Drawing.Point(136, 77)
        txtPxModel.MultiLine = False
        txtPxModel.MultiLineSeperator = "ü"
        Me.txtPxModel.Name = "txtPxModel"
        Me.txtPxModel.Padding = New System.Windows.Forms.Padding(1)
        txtPxModel.Password = False
        txtPxModel.ReadOnly = True
        txtPxModel.RecordName = "Vehicle"
        txtPxModel.SelectionStart = CType(0, Object)
        Me.txtPxModel.Size = New System.Drawing.Size(208, 23)
        txtPxModel.Svmc = 0
        Me.txtPxModel.TabIndex = 46
        txtPxModel.Type = DorleVo.DmsTextBox.DataType.NoControl
        txtPxModel.Vmc = 1
        txtPxModel.WordWrap = False
        '
        'txtPxMake
        '
        Me.txtPxMake.AIPrompt = ""
        txtPxMake.Amc = 81
        Me.txtPxMake.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxMake.Appearance.Options.UseFont = True
        Me.txtPxMake.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtPxMake.DmsDataControl = Nothing
        txtPxMake.Enabled = False
        txtPxMake.HintText = ""
        txtPxMake.IsModified = False
        txtPxMake.IsSage = False
        Me.txtPxMake.Location = New System.Drawing.Point(136, 46)
        txtPxMake.MultiLine = False
        txtPxMake.MultiLineSeperator = "ü"
        Me.txtPxMake.Name = "txtPxMake"
        Me.txtPxMake.Padding = New System.Windows.Forms.Padding(1)
        txtPxMake.Password = False
        txtPxMake.ReadOnly = True
        txtPxMake.RecordName = "Vehicle"
        txtPxMake.SelectionStart = CType(0, Object)
        Me.txtPxMake.Size = New System.Drawing.Size(96, 24)
        txtPxMake.Svmc = 0
        Me.txtPxMake.TabIndex = 44
        txtPxMake.Type = DorleVo.DmsTextBox.DataType.NoControl
        txtPxMake.Vmc = 1
        txtPxMake.WordWrap = False
        '
        'txtPxStockNo
        '
        Me.txtPxStockNo.AIPrompt = ""
        Me.txtPxStockNo.Amc = 80
        Me.txtPxStockNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxStockNo.Appearance.Options.UseFont = True
        Me.txtPxStockNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxStockNo.DmsDataControl = Nothing
        Me.txtPxStockNo.Enabled = False
        Me.txtPxStockNo.HintText = ""
        Me.txtPxStockNo.IsModified = False
        Me.txtPxStockNo.IsSage = False
        Me.txtPxStockNo.Location = New System.Drawing.Point(136, 17)
        Me.txtPxStockNo.MultiLine = False
        Me.txtPxStockNo.MultiLineSeperator = "ü"
        Me.txtPxStockNo.Name = "txtPxStockNo"
        Me.txtPxStockNo.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPxStockNo.Password = False
        Me.txtPxStockNo.ReadOnly = True
        Me.txtPxStockNo.RecordName = "Vehicle"
        Me.txtPxStockNo.SelectionStart = CType(0, Object)
        Me.txtPxStockNo.Size = New System.Drawing.Size(96, 24)
        Me.txtPxStockNo.Svmc = 0
        Me.txtPxStockNo.TabIndex = 43
        Me.txtPxStockNo.Type = DorleVo.DmsTextBox.DataType.NoControl
        Me.txtPxStockNo.Vmc = 1
        Me.txtPxStockNo.WordWrap = False
        '
        'TabProvenance
        '
        Me.TabProvenance.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabProvenance.Appearance.PageClient.Options.UseBackColor = True
        Me.TabProvenance.Controls.Add(Me.btnHPI)
        Me.TabProvenance.Controls.Add(Me.btnViewHPI)
        Me.TabProvenance.Controls.Add(Me.DmsTextBox42)
        Me.TabProvenance.Controls.Add(Me.Label62)
        Me.TabProvenance.Name = "TabProvenance"
        Me.TabProvenance.Size = New System.Drawing.Size(1132, 602)
        Me.TabProvenance.Text = "Provenance"
        '
        'btnHPI
        '
        Me.btnHPI.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnHPI.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHPI.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnHPI.Appearance.Options.UseBackColor = True
        Me.btnHPI.Appearance.Options.UseFont = True
        Me.btnHPI.Appearance.Options.UseForeColor = True
        Me.btnHPI.DefaultButton = False
        Me.btnHPI.DmsDataControl = Nothing
        Me.btnHPI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHPI.Location = New System.Drawing.Point(186, 47)
        Me.btnHPI.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnHPI.Name = "btnHPI"
        Me.btnHPI.Size = New System.Drawing.Size(75, 23)
        Me.btnHPI.TabIndex = 7
        Me.btnHPI.Text = "Check"
        Me.btnHPI.UseVisualStyleBackColor = False
        '
        'btnViewHPI
        '
        Me.btnViewHPI.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnViewHPI.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewHPI.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnViewHPI.Appearance.Options.UseBackColor = True
        Me.btnViewHPI.Appearance.Options.UseFont = True
        Me.btnViewHPI.Appearance.Options.UseForeColor = True
        Me.btnViewHPI.DefaultButton = False
        Me.btnViewHPI.DmsDataControl = Nothing
        Me.btnViewHPI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewHPI.Location = New System.Drawing.Point(98, 47)
        Me.btnViewHPI.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewHPI.Name = "btnViewHPI"
        Me.btnViewHPI.Size = New System.Drawing.Size(75, 23)
        Me.btnViewHPI.TabIndex = 6
        Me.btnViewHPI.Text = "View"
        Me.btnViewHPI.UseVisualStyleBackColor = False
        '
        'DmsTextBox42
        '
        Me.DmsTextBox42.AIPrompt = ""
        DmsTextBox42.Amc = 94
        Me.DmsTextBox42.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox42.Appearance.Options.UseFont = True
        Me.DmsTextBox42.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox42.DmsDataControl = Nothing
        DmsTextBox42.Enabled = False
        DmsTextBox42.HintText = ""
        DmsTextBox42.IsModified = False
        DmsTextBox42.IsSage = False
        Me.DmsTextBox42.Location = New System.Drawing.Point(98, 15)
        DmsTextBox42.MultiLine = False
        DmsTextBox42.MultiLineSeperator = "ü"
        Me.DmsTextBox42.Name = "DmsTextBox42"
        Me.DmsTextBox42.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox42.Password = False
        DmsTextBox42.ReadOnly = False
        DmsTextBox42.RecordName = "Vehicle"
        DmsTextBox42.SelectionStart = CType(0, Object)
        Me.DmsTextBox42.Size = New System.Drawing.Size(280, 24)
        DmsTextBox42.Svmc = 0
        Me.DmsTextBox42.TabIndex = 5
        DmsTextBox42.Type = DorleVo.DmsTextBox.DataType.NoControl
        DmsTextBox42.Vmc = 2
        DmsTextBox42.WordWrap = False
        '
        'Label62
        '
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label62.ImageAlign = Nothing
        Me.Label62.Location = New System.Drawing.Point(18, 15)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(68, 13)
        Me.Label62.TabIndex = 4
        Me.Label62.Text = "Date of Check"
        Me.Label62.TextAlign = Nothing
        '
        'tabManufacturerWarranty
        '
        Me.tabManufacturerWarranty.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabManufacturerWarranty.Appearance.PageClient.Options.UseBackColor = True
        Me.tabManufacturerWarranty.Controls.Add(Me.DmsTextBox88)
        Me.tabManufacturerWarranty.Controls.Add(Me.DmsLabel26)
        Me.tabManufacturerWarranty.Controls.Add(Me.DmsLabel27)
        Me.tabManufacturerWarranty.Controls.Add(Me.DmsTextBox89)
        Me.tabManufacturerWarranty.Name = "tabManufacturerWarranty"
        Me.tabManufacturerWarranty.Size = New System.Drawing.Size(1132, 602)
        Me.tabManufacturerWarranty.Text = "Manufacturer Warranty"
        '
        'DmsTextBox88
        '
        Me.DmsTextBox88.AIPrompt = ""
        DmsTextBox88.Amc = 223
        Me.DmsTextBox88.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox88.Appearance.Options.UseFont = True
        Me.DmsTextBox88.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox88.DmsDataControl = Nothing
        DmsTextBox88.HintText = ""
        DmsTextBox88.IsModified = False
        DmsTextBox88.IsSage = False
        Me.DmsTextBox88.Location = New System.Drawing.Point(123, 17)
        DmsTextBox88.MultiLine = False
        DmsTextBox88.MultiLineSeperator = "ü"
        Me.DmsTextBox88.Name = "DmsTextBox88"
        Me.DmsTextBox88.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox88.Password = False
        DmsTextBox88.ReadOnly = False
        DmsTextBox88.RecordName = "Vehicle"
        DmsTextBox88.SelectionStart = CType(0, Object)
        Me.DmsTextBox88.Size = New System.Drawing.Size(78, 24)
        DmsTextBox88.Svmc = 0
        Me.DmsTextBox88.TabIndex = 142
        DmsTextBox88.Type = DorleVo.DmsTextBox.DataType.NonZeroNumeric
        DmsTextBox88.Vmc = 1
        DmsTextBox88.WordWrap = False
        '
        'DmsLabel26
        '
        Me.DmsLabel26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel26.ImageAlign = Nothing
        Me.DmsLabel26.Location = New System.Drawing.Point(19, 21)
        Me.DmsLabel26.Name = "DmsLabel26"
        Me.DmsLabel26.Size = New System.Drawing.Size(90, 13)
        Me.DmsLabel26.TabIndex = 140
        Me.DmsLabel26.Text = "Duration in Months"
        Me.DmsLabel26.TextAlign = Nothing
        '
        'DmsLabel27
        '
        Me.DmsLabel27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel27.ImageAlign = Nothing
        Me.DmsLabel27.Location = New System.Drawing.Point(19, 49)
        Me.DmsLabel27.Name = "DmsLabel27"
        Me.DmsLabel27.Size = New System.Drawing.Size(83, 13)
        Me.DmsLabel27.TabIndex = 141
        Me.DmsLabel27.Text = "Maximum Mileage"
        Me.DmsLabel27.TextAlign = Nothing
        '
        'DmsTextBox89
        '
        Me.DmsTextBox89.AIPrompt = ""
        DmsTextBox89.Amc = 223
        Me.DmsTextBox89.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox89.Appearance.Options.UseFont = True
        Me.DmsTextBox89.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox89.DmsDataControl = Nothing
        DmsTextBox89.HintText = ""
        DmsTextBox89.IsModified = False
        DmsTextBox89.IsSage = False
        Me.DmsTextBox89.Location = New System.Drawing.Point(123, 45)
        DmsTextBox89.MultiLine = False
        DmsTextBox89.MultiLineSeperator = "ü"
        Me.DmsTextBox89.Name = "DmsTextBox89"
        Me.DmsTextBox89.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox89.Password = False
        DmsTextBox89.ReadOnly = False
        DmsTextBox89.RecordName = "Vehicle"
        DmsTextBox89.SelectionStart = CType(0, Object)
        Me.DmsTextBox89.Size = New System.Drawing.Size(78, 24)
        DmsTextBox89.Svmc = 0
        Me.DmsTextBox89.TabIndex = 143
        DmsTextBox89.Type = DorleVo.DmsTextBox.DataType.NonZeroNumeric
        DmsTextBox89.Vmc = 2
        DmsTextBox89.WordWrap = False
        '
        'TabExtraInfo
        '
        Me.TabExtraInfo.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabExtraInfo.Appearance.PageClient.Options.UseBackColor = True
        Me.TabExtraInfo.Name = "TabExtraInfo"
        Me.TabExtraInfo.Size = New System.Drawing.Size(1132, 602)
        Me.TabExtraInfo.Text = "Extended Information"
        '
        'TabDetails2
        '
        Me.TabDetails2.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabDetails2.Appearance.PageClient.Options.UseBackColor = True
        Me.TabDetails2.Controls.Add(Me.Label29)
        Me.TabDetails2.Controls.Add(Me.Label33)
        Me.TabDetails2.Controls.Add(Me.Label30)
        Me.TabDetails2.Controls.Add(Me.Label31)
        Me.TabDetails2.Controls.Add(Me.Label32)
        Me.TabDetails2.Controls.Add(Me.txtDealFile)
        Me.TabDetails2.Controls.Add(Me.txtCommissionableCostUpdated)
        Me.TabDetails2.Controls.Add(Me.txtSupplierOrderRaised)
        Me.TabDetails2.Controls.Add(Me.txtCommissionableCost)
        Me.TabDetails2.Controls.Add(Me.txtOrderNo)
        Me.TabDetails2.Name = "TabDetails2"
        Me.TabDetails2.Size = New System.Drawing.Size(1132, 602)
        Me.TabDetails2.Text = "Details 2"
        '
        'Label29
        '
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(20, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 13)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Deal File Made Up"
        Me.Label29.TextAlign = Nothing
        '
        'Label33
        '
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(20, 112)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(44, 13)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "Order No"
        Me.Label33.TextAlign = Nothing
        '
        'Label30
        '
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(20, 48)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 13)
        Me.Label30.TabIndex = 11
        Me.Label30.Text = "Commissionable Cost"
        Me.Label30.TextAlign = Nothing
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(20, 80)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(107, 13)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "Supplier Order Raised "
        Me.Label31.TextAlign = Nothing
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(369, 52)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 13)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "Updated"
        Me.Label32.TextAlign = Nothing
        '
        'txtDealFile
        '
        Me.txtDealFile.AIPrompt = ""
        txtDealFile.Amc = 0
        Me.txtDealFile.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDealFile.Appearance.Options.UseFont = True
        Me.txtDealFile.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtDealFile.DmsDataControl = Nothing
        txtDealFile.HintText = ""
        txtDealFile.IsModified = False
        txtDealFile.IsSage = False
        Me.txtDealFile.Location = New System.Drawing.Point(188, 16)
        txtDealFile.MultiLine = False
        txtDealFile.MultiLineSeperator = "ü"
        Me.txtDealFile.Name = "txtDealFile"
        Me.txtDealFile.Padding = New System.Windows.Forms.Padding(1)
        txtDealFile.Password = False
        txtDealFile.ReadOnly = False
        txtDealFile.RecordName = Nothing
        txtDealFile.SelectionStart = CType(0, Object)
        Me.txtDealFile.Size = New System.Drawing.Size(152, 26)
        txtDealFile.Svmc = 0
        Me.txtDealFile.TabIndex = 10
        txtDealFile.Type = DorleVo.DmsTextBox.DataType.Date
        txtDealFile.Vmc = 0
        txtDealFile.WordWrap = False
        '
        'txtCommissionableCostUpdated
        '
        Me.txtCommissionableCostUpdated.AIPrompt = ""
        txtCommissionableCostUpdated.Amc = 0
        Me.txtCommissionableCostUpdated.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommissionableCostUpdated.Appearance.Options.UseFont = True
        Me.txtCommissionableCostUpdated.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtCommissionableCostUpdated.DmsDataControl = Nothing
        txtCommissionableCostUpdated.Enabled = False
        txtCommissionableCostUpdated.HintText = ""
        txtCommissionableCostUpdated.IsModified = False
        txtCommissionableCostUpdated.IsSage = False
        Me.txtCommissionableCostUpdated.Location = New System.Drawing.Point(436, 48)
        txtCommissionableCostUpdated.MultiLine = False
        txtCommissionableCostUpdated.MultiLineSeperator = "ü"
        Me.txtCommissionableCostUpdated.Name = "txtCommissionableCostUpdated"
        Me.txtCommissionableCostUpdated.Padding = New System.Windows.Forms.Padding(1)
        txtCommissionableCostUpdated.Password = False
        txtCommissionableCostUpdated.ReadOnly = False
        txtCommissionableCostUpdated.RecordName = Nothing
        txtCommissionableCostUpdated.SelectionStart = CType(0, Object)
        Me.txtCommissionableCostUpdated.Size = New System.Drawing.Size(96, 24)
        txtCommissionableCostUpdated.Svmc = 0
        Me.txtCommissionableCostUpdated.TabIndex = 17
        txtCommissionableCostUpdated.Type = DorleVo.DmsTextBox.DataType.Date
        txtCommissionableCostUpdated.Vmc = 0
        txtCommissionableCostUpdated.WordWrap = False
        '
        'txtSupplierOrderRaised
        '
        Me.txtSupplierOrderRaised.AIPrompt = ""
        txtSupplierOrderRaised.Amc = 0
        Me.txtSupplierOrderRaised.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSupplierOrderRaised.Appearance.Options.UseFont = True
        Me.txtSupplierOrderRaised.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtSupplierOrderRaised.DmsDataControl = Nothing
        txtSupplierOrderRaised.HintText = ""
        txtSupplierOrderRaised.IsModified = False
        txtSupplierOrderRaised.IsSage = False
        Me.txtSupplierOrderRaised.Location = New System.Drawing.Point(188, 80)
        txtSupplierOrderRaised.MultiLine = False
        txtSupplierOrderRaised.MultiLineSeperator = "ü"
        Me.txtSupplierOrderRaised.Name = "txtSupplierOrderRaised"
        Me.txtSupplierOrderRaised.Padding = New System.Windows.Forms.Padding(1)
        txtSupplierOrderRaised.Password = False
        txtSupplierOrderRaised.ReadOnly = False
        txtSupplierOrderRaised.RecordName = Nothing
        txtSupplierOrderRaised.SelectionStart = CType(0, Object)
        Me.txtSupplierOrderRaised.Size = New System.Drawing.Size(152, 24)
        txtSupplierOrderRaised.Svmc = 0
        Me.txtSupplierOrderRaised.TabIndex = 13
        txtSupplierOrderRaised.Type = DorleVo.DmsTextBox.DataType.Date
        txtSupplierOrderRaised.Vmc = 0
        txtSupplierOrderRaised.WordWrap = False
        '
        'txtCommissionableCost
        '
        Me.txtCommissionableCost.AIPrompt = ""
        txtCommissionableCost.Amc = 0
        Me.txtCommissionableCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommissionableCost.Appearance.Options.UseFont = True
        Me.txtCommissionableCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtCommissionableCost.DmsDataControl = Nothing
        txtCommissionableCost.HintText = ""
        txtCommissionableCost.IsModified = False
        txtCommissionableCost.IsSage = False
        Me.txtCommissionableCost.Location = New System.Drawing.Point(188, 48)
        txtCommissionableCost.MultiLine = False
        txtCommissionableCost.MultiLineSeperator = "ü"
        Me.txtCommissionableCost.Name = "txtCommissionableCost"
        Me.txtCommissionableCost.Padding = New System.Windows.Forms.Padding(1)
        txtCommissionableCost.Password = False
        txtCommissionableCost.ReadOnly = False
        txtCommissionableCost.RecordName = Nothing
        txtCommissionableCost.SelectionStart = CType(0, Object)
        Me.txtCommissionableCost.Size = New System.Drawing.Size(152, 24)
        txtCommissionableCost.Svmc = 0
        Me.txtCommissionableCost.TabIndex = 12
        txtCommissionableCost.Type = DorleVo.DmsTextBox.DataType.Money
        txtCommissionableCost.Vmc = 1
        txtCommissionableCost.WordWrap = False
        '
        'txtOrderNo
        '
        Me.txtOrderNo.AIPrompt = ""
        txtOrderNo.Amc = 0
        Me.txtOrderNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrderNo.Appearance.Options.UseFont = True
        Me.txtOrderNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtOrderNo.DmsDataControl = Nothing
        txtOrderNo.HintText = ""
        txtOrderNo.IsModified = False
        txtOrderNo.IsSage = False
        Me.txtOrderNo.Location = New System.Drawing.Point(188, 112)
        txtOrderNo.MultiLine = False
        txtOrderNo.MultiLineSeperator = "ü"
        Me.txtOrderNo.Name = "txtOrderNo"
        Me.txtOrderNo.Padding = New System.Windows.Forms.Padding(1)
        txtOrderNo.Password = False
        txtOrderNo.ReadOnly = False
        txtOrderNo.RecordName = Nothing
        txtOrderNo.SelectionStart = CType(0, Object)
        Me.txtOrderNo.Size = New System.Drawing.Size(152, 24)
        txtOrderNo.Svmc = 0
        Me.txtOrderNo.TabIndex = 15
        txtOrderNo.Type = DorleVo.DmsTextBox.DataType.NoControl
        txtOrderNo.Vmc = 0
        txtOrderNo.WordWrap = False
        '
        'TabUserDefined
        '
        Me.TabUserDefined.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabUserDefined.Appearance.PageClient.Options.UseBackColor = True
        Me.TabUserDefined.Name = "TabUserDefined"
        Me.TabUserDefined.Size = New System.Drawing.Size(1132, 602)
        Me.TabUserDefined.Text = "User Defined"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage5.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1132, 602)
        Me.XtraTabPage5.Text = "react"
        '
        'tabAdvertising
        '
        Me.tabAdvertising.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabAdvertising.Appearance.PageClient.Options.UseBackColor = True
        Me.tabAdvertising.Name = "tabAdvertising"
        Me.tabAdvertising.Size = New System.Drawing.Size(1132, 602)
        Me.tabAdvertising.Text = "Advertising"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.DmsTextBox16)
        Me.GroupControl1.Controls.Add(Me.DmsLabel5)
        Me.GroupControl1.Controls.Add(Me.txtStockNo)
        Me.GroupControl1.Controls.Add(Me.lupVehicleCategory)
        Me.GroupControl1.Controls.Add(Me.Label71)
        Me.GroupControl1.Controls.Add(Me.lblVehicleCategory)
        Me.GroupControl1.Controls.Add(Me.Label108)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox1)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox15)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox4)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox5)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 6)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(370, 357)
        Me.GroupControl1.TabIndex = 44
        Me.GroupControl1.Text = "Stock Details"
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        DmsTextBox16.Amc = 8
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox16.DmsDataControl = Nothing
        DmsTextBox16.HintText = ""
        DmsTextBox16.IsModified = False
        DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(89, 211)
        DmsTextBox16.MultiLine = False
        DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox16.Password = False
        DmsTextBox16.ReadOnly = True
        DmsTextBox16.RecordName = "Vehicle"
        DmsTextBox16.SelectionStart = CType(0, Object)
        Me.DmsTextBox16.Size = New System.Drawing.Size(204, 24)
        DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 139
        DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.NoControl
        DmsTextBox16.Vmc = 0
        DmsTextBox16.WordWrap = False
        '
        'DmsLabel5
        '
        Me.DmsLabel5.Appearance.Options.UseTextOptions = True
        Me.DmsLabel5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(20, 214)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(52, 13)
        Me.DmsLabel5.TabIndex = 138
        Me.DmsLabel5.Text = "Chassis No"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'txtStockNo
        '
        Me.txtStockNo.AIPrompt = ""
        txtStockNo.Amc = 1
        Me.txtStockNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStockNo.Appearance.Options.UseFont = True
        Me.txtStockNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtStockNo.DmsDataControl = Nothing
        txtStockNo.HintText = ""
        txtStockNo.IsModified = False
        txtStockNo.IsSage = False
        Me.txtStockNo.Location = New System.Drawing.Point(89, 47)
        txtStockNo.MultiLine = False
        txtStockNo.MultiLineSeperator = "ü"
        Me.txtStockNo.Name = "txtStockNo"
        Me.txtStockNo.Padding = New System.Windows.Forms.Padding(1)
        txtStockNo.Password = False
        txtStockNo.ReadOnly = True
        txtStockNo.RecordName = "StockNo"
        txtStockNo.SelectionStart = CType(0, Object)
        Me.txtStockNo.Size = New System.Drawing.Size(91, 24)
        txtStockNo.Svmc = 0
        Me.txtStockNo.TabIndex = 44
        txtStockNo.Type = DorleVo.DmsTextBox.DataType.NoControl
        txtStockNo.Vmc = 0
        txtStockNo.WordWrap = False
        '
        'lupVehicleCategory
        '
        Me.lupVehicleCategory.AllowCreate = False
        lupVehicleCategory.Amc = 172
        Me.lupVehicleCategory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lupVehicleCategory.Appearance.Options.UseFont = True
        Me.lupVehicleCategory.CacheResults = True
        Me.lupVehicleCategory.DefaultValue = "-1"
        Me.lupVehicleCategory.Description = Nothing
        Me.lupVehicleCategory.DmsDataControl = Nothing
        Me.lupVehicleCategory.DmsRecordName = "Vehicle"
        Me.lupVehicleCategory.IsCompany = False
        Me.lupVehicleCategory.Location = New System.Drawing.Point(89, 283)
        Me.lupVehicleCategory.LookupAmc = "1"
        Me.lupVehicleCategory.LookupData = ""
        Me.lupVehicleCategory.LookupFileName = "PROFILE.TABLES"
        Me.lupVehicleCategory.LookupItemName = "VEHICLE.ACCOUNTING.TYPES"
        Me.lupVehicleCategory.Name = "lupVehicleCategory"
        Me.lupVehicleCategory.Size = New System.Drawing.Size(257, 24)
        lupVehicleCategory.Svmc = 0
        Me.lupVehicleCategory.TabIndex = 7
        Me.lupVehicleCategory.Value = Nothing
        lupVehicleCategory.Vmc = 0
        '
        'Label71
        '
        Me.Label71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label71.ImageAlign = Nothing
        Me.Label71.Location = New System.Drawing.Point(32, 47)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(42, 13)
        Me.Label71.TabIndex = 26
        Me.Label71.Text = "Stock No"
        Me.Label71.TextAlign = Nothing
        '
        'lblVehicleCategory
        '
        Me.lblVehicleCategory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVehicleCategory.ImageAlign = Nothing
        Me.lblVehicleCategory.Location = New System.Drawing.Point(29, 283)
        Me.lblVehicleCategory.Name = "lblVehicleCategory"
        Me.lblVehicleCategory.Size = New System.Drawing.Size(45, 13)
        Me.lblVehicleCategory.TabIndex = 43
        Me.lblVehicleCategory.Text = "Category"
        Me.lblVehicleCategory.TextAlign = Nothing
        '
        'Label108
        '
        Me.Label108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label108.ImageAlign = Nothing
        Me.Label108.Location = New System.Drawing.Point(39, 83)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(35, 13)
        Me.Label108.TabIndex = 42
        Me.Label108.Text = "Reg No"
        Me.Label108.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox1.DmsDataControl = Nothing
        DmsTextBox1.HintText = ""
        DmsTextBox1.IsModified = False
        DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(90, 152)
        DmsTextBox1.MultiLine = False
        DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox1.Password = False
        DmsTextBox1.ReadOnly = True
        DmsTextBox1.RecordName = "Vehicle"
        DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(257, 47)
        DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 0
        DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.NoControl
        DmsTextBox1.Vmc = 0
        DmsTextBox1.WordWrap = False
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        DmsTextBox15.Amc = 6
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox15.DmsDataControl = Nothing
        DmsTextBox15.HintText = ""
        DmsTextBox15.IsModified = False
        DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(89, 83)
        DmsTextBox15.MultiLine = False
        DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox15.Password = False
        DmsTextBox15.ReadOnly = True
        DmsTextBox15.RecordName = "Vehicle"
        DmsTextBox15.SelectionStart = CType(0, Object)
        Me.DmsTextBox15.Size = New System.Drawing.Size(91, 24)
        DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 8
        DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.NoControl
        DmsTextBox15.Vmc = 0
        DmsTextBox15.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        DmsTextBox4.Amc = 4
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox4.DmsDataControl = Nothing
        DmsTextBox4.HintText = ""
        DmsTextBox4.IsModified = False
        DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(89, 117)
        DmsTextBox4.MultiLine = False
        DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox4.Password = False
        DmsTextBox4.ReadOnly = True
        DmsTextBox4.RecordName = "Vehicle"
        DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(91, 24)
        DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 4
        DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.NoControl
        DmsTextBox4.Vmc = 0
        DmsTextBox4.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(43, 246)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Status"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        DmsTextBox5.Amc = 5
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox5.DmsDataControl = Nothing
        DmsTextBox5.HintText = ""
        DmsTextBox5.IsModified = False
        DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(90, 246)
        DmsTextBox5.MultiLine = False
        DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
        DmsTextBox5.Password = False
        DmsTextBox5.ReadOnly = True
        DmsTextBox5.RecordName = "Vehicle"
        DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(257, 24)
        DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 5
        DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.NoControl
        DmsTextBox5.Vmc = 0
        DmsTextBox5.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(10, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Vehicle Model"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(50, 117)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Type"
        Me.Label1.TextAlign = Nothing
        '
        'GroupBox3
        '
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.txtSiv)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.txtSalePrice)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.DmsButton1)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 378)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.ShowCaption = False
        Me.GroupBox3.Size = New System.Drawing.Size(370, 133)
        Me.GroupBox3.TabIndex = 43
        Me.GroupBox3.Text = "Pricing"
        '
        'txtSiv
        '
        Me.txtSiv.AIPrompt = ""
        txtSiv.Amc = 31
        Me.txtSiv.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSiv.Appearance.Options.UseFont = True
        Me.txtSiv.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtSiv.DmsDataControl = Nothing
        txtSiv.Enabled = False
        txtSiv.HintText = ""
        txtSiv.IsModified = False
        txtSiv.IsSage = False
        Me.txtSiv.Location = New System.Drawing.Point(175, 81)
        txtSiv.MultiLine = False
        txtSiv.MultiLineSeperator = "ü"
        Me.txtSiv.Name = "txtSiv"
        Me.txtSiv.Padding = New System.Windows.Forms.Padding(1)
        txtSiv.Password = False
        Me.txtSiv.TabIndex = 9
    End Sub

End Class
