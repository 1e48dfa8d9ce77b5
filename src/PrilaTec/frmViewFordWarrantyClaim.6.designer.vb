Partial Public Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'DmsLabel29
        '
        Me.DmsLabel29.TabIndex = 74
        Me.DmsLabel29.Text = "Dealer Participation"
        Me.DmsLabel29.TextAlign = Nothing
        '
        'DmsTextBox55
        '
        Me.DmsTextBox55.Amc = 155
        Me.DmsTextBox55.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox55.Appearance.Options.UseFont = True
        Me.DmsTextBox55.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox55.DmsDataControl = Nothing
        Me.DmsTextBox55.IsModified = False
        Me.DmsTextBox55.IsSage = False
        Me.DmsTextBox55.Location = New System.Drawing.Point(129, 35)
        Me.DmsTextBox55.MultiLine = False
        Me.DmsTextBox55.MultiLineSeperator = "ü"
        Me.DmsTextBox55.Name = "DmsTextBox55"
        Me.DmsTextBox55.Password = False
        Me.DmsTextBox55.RecordName = "FordWarrData"
        Me.DmsTextBox55.SelectionStart = CType(0, Object)
        Me.DmsTextBox55.Size = New System.Drawing.Size(73, 24)
        Me.DmsTextBox55.Svmc = 0
        Me.DmsTextBox55.TabIndex = 1
        Me.DmsTextBox55.Type = DorleVo.DmsTextBox.DataType.ALPHANUMERIC_ONLY
        Me.DmsTextBox55.Vmc = 1
        '
        'DmsLabel28
        '
        Me.DmsLabel28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel28.ImageAlign = Nothing
        Me.DmsLabel28.Location = New System.Drawing.Point(15, 35)
        Me.DmsLabel28.Name = "DmsLabel28"
        Me.DmsLabel28.Size = New System.Drawing.Size(108, 13)
        Me.DmsLabel28.TabIndex = 72
        Me.DmsLabel28.Text = "Customer Participation"
        Me.DmsLabel28.TextAlign = Nothing
        '
        'TabLabour
        '
        Me.TabLabour.Controls.Add(Me.DmsLabel24)
        Me.TabLabour.Controls.Add(Me.DmsTextBox51)
        Me.TabLabour.Controls.Add(Me.LabourInvoiceNoTextBox)
        Me.TabLabour.Controls.Add(Me.LabourInvoiceNoLabel)
        Me.TabLabour.Controls.Add(Me.OutsideLabourLabel)
        Me.TabLabour.Controls.Add(Me.OutsideLabourCheckBox)
        Me.TabLabour.Controls.Add(Me.LabourDAWALabel)
        Me.TabLabour.Controls.Add(Me.LabourDAWATextBox)
        Me.TabLabour.Controls.Add(Me.LabourRequestedLabel)
        Me.TabLabour.Controls.Add(Me.LabourRequestedTextBox)
        Me.TabLabour.Controls.Add(Me.TotalLabourCostTextBox)
        Me.TabLabour.Controls.Add(Me.TotalLabourCostLabel)
        Me.TabLabour.Controls.Add(Me.LabourAppealActionLookup)
        Me.TabLabour.Controls.Add(Me.LabourAppealActionLabel)
        Me.TabLabour.Controls.Add(Me.LabourTechLabel)
        Me.TabLabour.Controls.Add(Me.LabourTechLookup)
        Me.TabLabour.Controls.Add(Me.LabourRateLabel)
        Me.TabLabour.Controls.Add(Me.LabourRateTextBox)
        Me.TabLabour.Controls.Add(Me.LabourHoursLabel)
        Me.TabLabour.Controls.Add(Me.LabourHoursTextBox)
        Me.TabLabour.Controls.Add(Me.LabourCodeTextBox)
        Me.TabLabour.Controls.Add(Me.LabourCodeLabel)
        Me.TabLabour.Controls.Add(Me.Label22)
        Me.TabLabour.Controls.Add(Me.SaveLabourLineBtn)
        Me.TabLabour.Controls.Add(Me.AddLabourLineBtn)
        Me.TabLabour.Controls.Add(Me.btnLabourCodeDelete)
        Me.TabLabour.Controls.Add(Me.tblLabourCodes)
        Me.TabLabour.Name = "TabLabour"
        Me.TabLabour.Padding = New System.Windows.Forms.Padding(3)
        Me.TabLabour.Size = New System.Drawing.Size(754, 445)
        Me.TabLabour.Text = "Labour"
        '
        'DmsLabel24
        '
        Me.DmsLabel24.Enabled = False
        Me.DmsLabel24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel24.ImageAlign = Nothing
        Me.DmsLabel24.Location = New System.Drawing.Point(17, 368)
        Me.DmsLabel24.Name = "DmsLabel24"
        Me.DmsLabel24.Size = New System.Drawing.Size(82, 13)
        Me.DmsLabel24.TabIndex = 51
        Me.DmsLabel24.Text = "Fleet Discount %"
        Me.DmsLabel24.TextAlign = Nothing
        Me.DmsLabel24.Visible = False
        '
        'DmsTextBox51
        '
        Me.DmsTextBox51.Amc = 4
        Me.DmsTextBox51.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox51.Appearance.Options.UseFont = True
        Me.DmsTextBox51.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox51.DmsDataControl = Nothing
        Me.DmsTextBox51.Enabled = False
        Me.DmsTextBox51.IsModified = False
        Me.DmsTextBox51.IsSage = False
        Me.DmsTextBox51.Location = New System.Drawing.Point(123, 368)
        Me.DmsTextBox51.MultiLine = False
        Me.DmsTextBox51.MultiLineSeperator = "ü"
        Me.DmsTextBox51.Name = "DmsTextBox51"
        Me.DmsTextBox51.Password = False
        Me.DmsTextBox51.RecordName = "Labour"
        Me.DmsTextBox51.SelectionStart = CType(0, Object)
        Me.DmsTextBox51.Size = New System.Drawing.Size(69, 24)
        Me.DmsTextBox51.Svmc = 0
        Me.DmsTextBox51.TabIndex = 50
        Me.DmsTextBox51.Type = DorleVo.DmsTextBox.DataType.ALPHANUMERIC_ONLY
        Me.DmsTextBox51.Visible = False
        Me.DmsTextBox51.Vmc = 0
        '
        'LabourInvoiceNoTextBox
        '
        Me.LabourInvoiceNoTextBox.Amc = 7
        Me.LabourInvoiceNoTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourInvoiceNoTextBox.Appearance.Options.UseFont = True
        Me.LabourInvoiceNoTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LabourInvoiceNoTextBox.DmsDataControl = Nothing
        Me.LabourInvoiceNoTextBox.IsModified = False
        Me.LabourInvoiceNoTextBox.IsSage = False
        Me.LabourInvoiceNoTextBox.Location = New System.Drawing.Point(415, 293)
        Me.LabourInvoiceNoTextBox.MultiLine = False
        Me.LabourInvoiceNoTextBox.MultiLineSeperator = "ü"
        Me.LabourInvoiceNoTextBox.Name = "LabourInvoiceNoTextBox"
        Me.LabourInvoiceNoTextBox.Password = False
        Me.LabourInvoiceNoTextBox.RecordName = "Labour"
        Me.LabourInvoiceNoTextBox.SelectionStart = CType(0, Object)
        Me.LabourInvoiceNoTextBox.Size = New System.Drawing.Size(148, 24)
        Me.LabourInvoiceNoTextBox.Svmc = 0
        Me.LabourInvoiceNoTextBox.TabIndex = 9
        Me.LabourInvoiceNoTextBox.Type = DorleVo.DmsTextBox.DataType.ALPHANUMERIC_ONLY
        Me.LabourInvoiceNoTextBox.Vmc = 0
        '
        'LabourInvoiceNoLabel
        '
        Me.LabourInvoiceNoLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourInvoiceNoLabel.ImageAlign = Nothing
        Me.LabourInvoiceNoLabel.Location = New System.Drawing.Point(304, 294)
        Me.LabourInvoiceNoLabel.Name = "LabourInvoiceNoLabel"
        Me.LabourInvoiceNoLabel.Size = New System.Drawing.Size(91, 13)
        Me.LabourInvoiceNoLabel.TabIndex = 49
        Me.LabourInvoiceNoLabel.Text = "Labour Invoice No."
        Me.LabourInvoiceNoLabel.TextAlign = Nothing
        '
        'OutsideLabourLabel
        '
        Me.OutsideLabourLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OutsideLabourLabel.ImageAlign = Nothing
        Me.OutsideLabourLabel.Location = New System.Drawing.Point(304, 263)
        Me.OutsideLabourLabel.Name = "OutsideLabourLabel"
        Me.OutsideLabourLabel.Size = New System.Drawing.Size(73, 13)
        Me.OutsideLabourLabel.TabIndex = 48
        Me.OutsideLabourLabel.Text = "Outside Labour"
        Me.OutsideLabourLabel.TextAlign = Nothing
        '
        'OutsideLabourCheckBox
        '
        Me.OutsideLabourCheckBox.Amc = 6
        Me.OutsideLabourCheckBox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.OutsideLabourCheckBox.DmsDataControl = Nothing
        Me.OutsideLabourCheckBox.enabled = True
        Me.OutsideLabourCheckBox.FlatStyle = "Flat"
        Me.OutsideLabourCheckBox.Location = New System.Drawing.Point(416, 263)
        Me.OutsideLabourCheckBox.Name = "OutsideLabourCheckBox"
        Me.OutsideLabourCheckBox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsideLabourCheckBox.Properties.Appearance.Options.UseFont = True
        Me.OutsideLabourCheckBox.RecordName = "Labour"
        Me.OutsideLabourCheckBox.Size = New System.Drawing.Size(12, 19)
        Me.OutsideLabourCheckBox.Svmc = 0
        Me.OutsideLabourCheckBox.TabIndex = 8
        Me.OutsideLabourCheckBox.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.OutsideLabourCheckBox.TextImageRelation = Nothing
        Me.OutsideLabourCheckBox.UseVisualStyleBackColor = True
        Me.OutsideLabourCheckBox.Vmc = 0
        '
        'LabourDAWALabel
        '
        Me.LabourDAWALabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourDAWALabel.ImageAlign = Nothing
        Me.LabourDAWALabel.Location = New System.Drawing.Point(304, 194)
        Me.LabourDAWALabel.Name = "LabourDAWALabel"
        Me.LabourDAWALabel.Size = New System.Drawing.Size(39, 13)
        Me.LabourDAWALabel.TabIndex = 31
        Me.LabourDAWALabel.Text = "Claim %"
        Me.LabourDAWALabel.TextAlign = Nothing
        '
        'LabourDAWATextBox
        '
        Me.LabourDAWATextBox.Amc = 61
        Me.LabourDAWATextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourDAWATextBox.Appearance.Options.UseFont = True
        Me.LabourDAWATextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LabourDAWATextBox.DmsDataControl = Nothing
        Me.LabourDAWATextBox.IsModified = False
        Me.LabourDAWATextBox.IsSage = False
        Me.LabourDAWATextBox.Location = New System.Drawing.Point(360, 193)
        Me.LabourDAWATextBox.MultiLine = False
        Me.LabourDAWATextBox.MultiLineSeperator = "ü"
        Me.LabourDAWATextBox.Name = "LabourDAWATextBox"
        Me.LabourDAWATextBox.Password = False
        Me.LabourDAWATextBox.RecordName = "FordWarrData"
        Me.LabourDAWATextBox.SelectionStart = CType(0, Object)
        Me.LabourDAWATextBox.Size = New System.Drawing.Size(68, 24)
        Me.LabourDAWATextBox.Svmc = 0
        Me.LabourDAWATextBox.TabIndex = 1
        Me.LabourDAWATextBox.Type = DorleVo.DmsTextBox.DataType.MONEY
        Me.LabourDAWATextBox.Vmc = 0
        '
        'LabourRequestedLabel
        '
        Me.LabourRequestedLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourRequestedLabel.ImageAlign = Nothing
        Me.LabourRequestedLabel.Location = New System.Drawing.Point(455, 224)
        Me.LabourRequestedLabel.Name = "LabourRequestedLabel"
        Me.LabourRequestedLabel.Size = New System.Drawing.Size(52, 13)
        Me.LabourRequestedLabel.TabIndex = 29
        Me.LabourRequestedLabel.Text = "Requested"
        Me.LabourRequestedLabel.TextAlign = Nothing
        '
        'LabourRequestedTextBox
        '
        Me.LabourRequestedTextBox.Amc = 62
        Me.LabourRequestedTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourRequestedTextBox.Appearance.Options.UseFont = True
        Me.LabourRequestedTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LabourRequestedTextBox.DmsDataControl = Nothing
        Me.LabourRequestedTextBox.Enabled = False
        Me.LabourRequestedTextBox.IsModified = False
        Me.LabourRequestedTextBox.IsSage = False
        Me.LabourRequestedTextBox.Location = New System.Drawing.Point(554, 223)
        Me.LabourRequestedTextBox.MultiLine = False
        Me.LabourRequestedTextBox.MultiLineSeperator = "ü"
        Me.LabourRequestedTextBox.Name = "LabourRequestedTextBox"
        Me.LabourRequestedTextBox.Password = False
        Me.LabourRequestedTextBox.RecordName = "FordWarrData"
        Me.LabourRequestedTextBox.SelectionStart = CType(0, Object)
        Me.LabourRequestedTextBox.Size = New System.Drawing.Size(148, 24)
        Me.LabourRequestedTextBox.Svmc = 0
        Me.LabourRequestedTextBox.TabIndex = 3
        Me.LabourRequestedTextBox.Type = DorleVo.DmsTextBox.DataType.NUMERIC
        Me.LabourRequestedTextBox.Vmc = 0
        '
        'TotalLabourCostTextBox
        '
        Me.TotalLabourCostTextBox.Amc = 40
        Me.TotalLabourCostTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabourCostTextBox.Appearance.Options.UseFont = True
        Me.TotalLabourCostTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TotalLabourCostTextBox.DmsDataControl = Nothing
        Me.TotalLabourCostTextBox.Enabled = False
        Me.TotalLabourCostTextBox.IsModified = False
        Me.TotalLabourCostTextBox.IsSage = False
        Me.TotalLabourCostTextBox.Location = New System.Drawing.Point(554, 193)
        Me.TotalLabourCostTextBox.MultiLine = False
        Me.TotalLabourCostTextBox.MultiLineSeperator = "ü"
        Me.TotalLabourCostTextBox.Name = "TotalLabourCostTextBox"
        Me.TotalLabourCostTextBox.Password = False
        Me.TotalLabourCostTextBox.RecordName = "FordWarrData"
        Me.TotalLabourCostTextBox.SelectionStart = CType(0, Object)
        Me.TotalLabourCostTextBox.Size = New System.Drawing.Size(148, 24)
        Me.TotalLabourCostTextBox.Svmc = 0
        Me.TotalLabourCostTextBox.TabIndex = 2
        Me.TotalLabourCostTextBox.Type = DorleVo.DmsTextBox.DataType.NUMERIC
        Me.TotalLabourCostTextBox.Vmc = 0
        '
        'TotalLabourCostLabel
        '
        Me.TotalLabourCostLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalLabourCostLabel.ImageAlign = Nothing
        Me.TotalLabourCostLabel.Location = New System.Drawing.Point(455, 194)
        Me.TotalLabourCostLabel.Name = "TotalLabourCostLabel"
        Me.TotalLabourCostLabel.Size = New System.Drawing.Size(60, 13)
        Me.TotalLabourCostLabel.TabIndex = 26
        Me.TotalLabourCostLabel.Text = "Labour Total"
        Me.TotalLabourCostLabel.TextAlign = Nothing
        '
        'LabourAppealActionLookup
        '
        Me.LabourAppealActionLookup.AllowCreate = False
        Me.LabourAppealActionLookup.Amc = 1
        Me.LabourAppealActionLookup.DefaultValue = ""
        Me.LabourAppealActionLookup.Description = Nothing
        Me.LabourAppealActionLookup.DmsDataControl = Nothing
        Me.LabourAppealActionLookup.DmsRecordName = "Labour"
        Me.LabourAppealActionLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourAppealActionLookup.IsCompany = False
        Me.LabourAppealActionLookup.Location = New System.Drawing.Point(123, 223)
        Me.LabourAppealActionLookup.LookupAmc = "13"
        Me.LabourAppealActionLookup.LookupFileName = "PARAMETERS"
        Me.LabourAppealActionLookup.LookupItemName = "FORD.OWS.PARAMETERS"
        Me.LabourAppealActionLookup.Name = "LabourAppealActionLookup"
        Me.LabourAppealActionLookup.Size = New System.Drawing.Size(148, 23)
        Me.LabourAppealActionLookup.Svmc = 0
        Me.LabourAppealActionLookup.TabIndex = 4
        Me.LabourAppealActionLookup.Value = Nothing
        Me.LabourAppealActionLookup.Vmc = 0
        '
        'LabourAppealActionLabel
        '
        Me.LabourAppealActionLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourAppealActionLabel.ImageAlign = Nothing
        Me.LabourAppealActionLabel.Location = New System.Drawing.Point(17, 224)
        Me.LabourAppealActionLabel.Name = "LabourAppealActionLabel"
        Me.LabourAppealActionLabel.Size = New System.Drawing.Size(94, 13)
        Me.LabourAppealActionLabel.TabIndex = 24
        Me.LabourAppealActionLabel.Text = "Appeal Action Code"
        Me.LabourAppealActionLabel.TextAlign = Nothing
        '
        'LabourTechLabel
        '
        Me.LabourTechLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourTechLabel.ImageAlign = Nothing
        Me.LabourTechLabel.Location = New System.Drawing.Point(304, 324)
        Me.LabourTechLabel.Name = "LabourTechLabel"
        Me.LabourTechLabel.Size = New System.Drawing.Size(50, 13)
        Me.LabourTechLabel.TabIndex = 21
        Me.LabourTechLabel.Text = "Technician"
        Me.LabourTechLabel.TextAlign = Nothing
        '
        'LabourTechLookup
        '
        Me.LabourTechLookup.AllowCreate = False
        Me.LabourTechLookup.Amc = 5
        Me.LabourTechLookup.DefaultValue = ""
        Me.LabourTechLookup.Description = Nothing
        Me.LabourTechLookup.DmsDataControl = Nothing
        Me.LabourTechLookup.DmsRecordName = "Labour"
        Me.LabourTechLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourTechLookup.IsCompany = False
        Me.LabourTechLookup.Location = New System.Drawing.Point(416, 324)
        Me.LabourTechLookup.LookupAmc = "2"
        Me.LabourTechLookup.LookupFileName = "PARAMETERS"
        Me.LabourTechLookup.LookupItemName = "FORD.OWS.PARAMETERS"
        Me.LabourTechLookup.Name = "LabourTechLookup"
        Me.LabourTechLookup.Size = New System.Drawing.Size(148, 23)
        Me.LabourTechLookup.Svmc = 0
        Me.LabourTechLookup.TabIndex = 10
        Me.LabourTechLookup.Value = Nothing
        Me.LabourTechLookup.Vmc = 0
        '
        'LabourRateLabel
        '
        Me.LabourRateLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourRateLabel.ImageAlign = Nothing
        Me.LabourRateLabel.Location = New System.Drawing.Point(17, 329)
        Me.LabourRateLabel.Name = "LabourRateLabel"
        Me.LabourRateLabel.Size = New System.Drawing.Size(23, 13)
        Me.LabourRateLabel.TabIndex = 19
        Me.LabourRateLabel.Text = "Rate"
        Me.LabourRateLabel.TextAlign = Nothing
        '
        'LabourRateTextBox
        '
        Me.LabourRateTextBox.Amc = 4
        Me.LabourRateTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourRateTextBox.Appearance.Options.UseFont = True
        Me.LabourRateTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LabourRateTextBox.DmsDataControl = Nothing
        Me.LabourRateTextBox.IsModified = False
        Me.LabourRateTextBox.IsSage = False
        Me.LabourRateTextBox.Location = New System.Drawing.Point(123, 329)
        Me.LabourRateTextBox.MultiLine = False
        Me.LabourRateTextBox.MultiLineSeperator = "ü"
        Me.LabourRateTextBox.Name = "LabourRateTextBox"
        Me.LabourRateTextBox.Password = False
        Me.LabourRateTextBox.RecordName = "Labour"
        Me.LabourRateTextBox.SelectionStart = CType(0, Object)
        Me.LabourRateTextBox.Size = New System.Drawing.Size(69, 24)
        Me.LabourRateTextBox.Svmc = 0
        Me.LabourRateTextBox.TabIndex = 7
        Me.LabourRateTextBox.Type = DorleVo.DmsTextBox.DataType.ALPHANUMERIC_ONLY
        Me.LabourRateTextBox.Vmc = 0
        '
        'LabourHoursLabel
        '
        Me.LabourHoursLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourHoursLabel.ImageAlign = Nothing
        Me.LabourHoursLabel.Location = New System.Drawing.Point(17, 294)
        Me.LabourHoursLabel.Name = "LabourHoursLabel"
        Me.LabourHoursLabel.Size = New System.Drawing.Size(28, 13)
        Me.LabourHoursLabel.TabIndex = 17
        Me.LabourHoursLabel.Text = "Hours"
        Me.LabourHoursLabel.TextAlign = Nothing
        '
        'LabourHoursTextBox
        '
        Me.LabourHoursTextBox.Amc = 3
        Me.LabourHoursTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourHoursTextBox.Appearance.Options.UseFont = True
        Me.LabourHoursTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LabourHoursTextBox.DmsDataControl = Nothing
        Me.LabourHoursTextBox.IsModified = False
        Me.LabourHoursTextBox.IsSage = False
        Me.LabourHoursTextBox.Location = New System.Drawing.Point(123, 294)
        Me.LabourHoursTextBox.MultiLine = False
        Me.LabourHoursTextBox.MultiLineSeperator = "ü"
        Me.LabourHoursTextBox.Name = "LabourHoursTextBox"
        Me.LabourHoursTextBox.Password = False
        Me.LabourHoursTextBox.RecordName = "Labour"
        Me.LabourHoursTextBox.SelectionStart = CType(0, Object)
        Me.LabourHoursTextBox.Size = New System.Drawing.Size(69, 24)
        Me.LabourHoursTextBox.Svmc = 0
        Me.LabourHoursTextBox.TabIndex = 6
        Me.LabourHoursTextBox.Type = DorleVo.DmsTextBox.DataType.ALPHANUMERIC_ONLY
        Me.LabourHoursTextBox.Vmc = 0
        '
        'LabourCodeTextBox
        '
        Me.LabourCodeTextBox.Amc = 2
        Me.LabourCodeTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourCodeTextBox.Appearance.Options.UseFont = True
        Me.LabourCodeTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LabourCodeTextBox.DmsDataControl = Nothing
        Me.LabourCodeTextBox.IsModified = False
        Me.LabourCodeTextBox.IsSage = False
        Me.LabourCodeTextBox.Location = New System.Drawing.Point(123, 262)
        Me.LabourCodeTextBox.MultiLine = False
        Me.LabourCodeTextBox.MultiLineSeperator = "ü"
        Me.LabourCodeTextBox.Name = "LabourCodeTextBox"
        Me.LabourCodeTextBox.Password = False
        Me.LabourCodeTextBox.RecordName = "Labour"
        Me.LabourCodeTextBox.SelectionStart = CType(0, Object)
        Me.LabourCodeTextBox.Size = New System.Drawing.Size(148, 24)
        Me.LabourCodeTextBox.Svmc = 0
        Me.LabourCodeTextBox.TabIndex = 5
        Me.LabourCodeTextBox.Type = DorleVo.DmsTextBox.DataType.ALPHANUMERIC_ONLY
        Me.LabourCodeTextBox.Vmc = 0
        '
        'LabourCodeLabel
        '
        Me.LabourCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourCodeLabel.ImageAlign = Nothing
        Me.LabourCodeLabel.Location = New System.Drawing.Point(17, 263)
        Me.LabourCodeLabel.Name = "LabourCodeLabel"
        Me.LabourCodeLabel.Size = New System.Drawing.Size(59, 13)
        Me.LabourCodeLabel.TabIndex = 14
        Me.LabourCodeLabel.Text = "Labour code"
        Me.LabourCodeLabel.TextAlign = Nothing
        '
        'Label22
        '
        Me.Label22.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Label22.Appearance.Options.UseForeColor = True
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(17, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 13)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "Labour codes"
        Me.Label22.TextAlign = Nothing
        '
        'SaveLabourLineBtn
        '
        Me.SaveLabourLineBtn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveLabourLineBtn.Appearance.Options.UseFont = True
        Me.SaveLabourLineBtn.DefaultButton = False
        Me.SaveLabourLineBtn.Enabled = False
        Me.SaveLabourLineBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveLabourLineBtn.Location = New System.Drawing.Point(601, 324)
        Me.SaveLabourLineBtn.Name = "SaveLabourLineBtn"
        Me.SaveLabourLineBtn.Size = New System.Drawing.Size(75, 23)
        Me.SaveLabourLineBtn.TabIndex = 13
        Me.SaveLabourLineBtn.Text = "Save Line"
        Me.SaveLabourLineBtn.UseVisualStyleBackColor = False
        '
        'AddLabourLineBtn
        '
        Me.AddLabourLineBtn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddLabourLineBtn.Appearance.Options.UseFont = True
        Me.AddLabourLineBtn.DefaultButton = False
        Me.AddLabourLineBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddLabourLineBtn.Location = New System.Drawing.Point(601, 263)
        Me.AddLabourLineBtn.Name = "AddLabourLineBtn"
        Me.AddLabourLineBtn.Size = New System.Drawing.Size(75, 23)
        Me.AddLabourLineBtn.TabIndex = 11
        Me.AddLabourLineBtn.Text = "Add Line"
        Me.AddLabourLineBtn.UseVisualStyleBackColor = False
        '
        'btnLabourCodeDelete
        '
        Me.btnLabourCodeDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabourCodeDelete.Appearance.Options.UseFont = True
        Me.btnLabourCodeDelete.DefaultButton = False
        Me.btnLabourCodeDelete.Enabled = False
        Me.btnLabourCodeDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLabourCodeDelete.Location = New System.Drawing.Point(601, 295)
        Me.btnLabourCodeDelete.Name = "btnLabourCodeDelete"
        Me.btnLabourCodeDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnLabourCodeDelete.TabIndex = 12
        Me.btnLabourCodeDelete.Text = "Delete Line"
        Me.btnLabourCodeDelete.UseVisualStyleBackColor = False
        '
        'tblLabourCodes
        '
        Me.tblLabourCodes.AllowManualSort = False
        Me.tblLabourCodes.AllowMultiSelect = False
        Me.tblLabourCodes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblLabourCodes.Appearance.Options.UseFont = True
        Me.tblLabourCodes.Backcolor = System.Drawing.Color.Empty
        Me.tblLabourCodes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblLabourCodes.Checked = False
        Me.tblLabourCodes.Cols = 7
        Me.tblLabourCodes.ColumnAutoSize = True
        Me.tblLabourCodes.DmsDataControl = Nothing
        Me.tblLabourCodes.Location = New System.Drawing.Point(20, 40)
        Me.tblLabourCodes.Name = "tblLabourCodes"
        Me.tblLabourCodes.NoRefresh = False
        Me.tblLabourCodes.Size = New System.Drawing.Size(682, 146)
        Me.tblLabourCodes.TabIndex = 1
        Me.tblLabourCodes.TableStyle = DorleVo.DmsTable.Style.Blue_Bar_On_Select
        '
        'TabParts
        '
        Me.TabParts.Controls.Add(Me.CoreAmountTextBox)
        Me.TabParts.Controls.Add(Me.CoreAmountLabel)
        Me.TabParts.Controls.Add(Me.DmsLabel25)
        Me.TabParts.Controls.Add(Me.DmsTextBox52)
        Me.TabParts.Controls.Add(Me.PartsCondCodeLookup)
        Me.TabParts.Controls.Add(Me.PartInvoiceNoLabel)
        Me.TabParts.Controls.Add(Me.PartInvoiceNoTextBox)
        Me.TabParts.Controls.Add(Me.CausalPartCheckBox)
        Me.TabParts.Controls.Add(Me.CausalPartLabel)
        Me.TabParts.Controls.Add(Me.PartRequestedLabel)
        Me.TabParts.Controls.Add(Me.PartsRequestedTextBox)
        Me.TabParts.Controls.Add(Me.PartsDAWATextBox)
        Me.TabParts.Controls.Add(Me.PartsDAWALabel)
        Me.TabParts.Controls.Add(Me.TotalPartsCostTextBox)
        Me.TabParts.Controls.Add(Me.TotalPartsCostLabel)
        Me.TabParts.Controls.Add(Me.PartsCondDescTextBox)
        Me.TabParts.Controls.Add(Me.PartsCondDescLabel)
        Me.TabParts.Controls.Add(Me.PartsMarkupApplied)
        Me.TabParts.Controls.Add(Me.Label36)
        Me.TabParts.Controls.Add(Me.PartsCondCodeLabel)
        Me.TabParts.Controls.Add(Me.Label34)
        Me.TabParts.Controls.Add(Me.Label33)
        Me.TabParts.Controls.Add(Me.DmsTextBox22)
        Me.TabParts.Controls.Add(Me.DmsTextBox21)
        Me.TabParts.Controls.Add(Me.DmsTextBox20)
        Me.TabParts.Controls.Add(Me.Label32)
        Me.TabParts.Controls.Add(Me.PartAppealActionLookup)
        Me.TabParts.Controls.Add(Me.PartAppealActionLabel)
        Me.TabParts.Controls.Add(Me.Label23)
        Me.TabParts.Controls.Add(Me.SavePartLineButton)
        Me.TabParts.Controls.Add(Me.DeletePartLineButton)
        Me.TabParts.Controls.Add(Me.AddPartLineButton)
        Me.TabParts.Controls.Add(Me.tblParts)
        Me.TabParts.Name = "TabParts"
        Me.TabParts.Padding = New System.Windows.Forms.Padding(3)
        Me.TabParts.Size = New System.Drawing.Size(754, 445)
        Me.TabParts.Text = "Parts"
        '
        'DmsLabel25
        '
        Me.DmsLabel25.Enabled = False
        Me.DmsLabel25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel25.ImageAlign = Nothing
        Me.DmsLabel25.Location = New System.Drawing.Point(302, 364)
        Me.DmsLabel25.Name = "DmsLabel25"
        Me.DmsLabel25.Size = New System.Drawing.Size(82, 13)
        Me.DmsLabel25.TabIndex = 50
        Me.DmsLabel25.Text = "Fleet Discount %"
        Me.DmsLabel25.TextAlign = Nothing
        Me.DmsLabel25.Visible = False
        '
        'DmsTextBox52
        '
        Me.DmsTextBox52.Amc = 11
        Me.DmsTextBox52.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox52.Appearance.Options.UseFont = True
        Me.DmsTextBox52.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox52.DmsDataControl = Nothing
        Me.DmsTextBox52.Enabled = False
        Me.DmsTextBox52.IsModified = False
        Me.DmsTextBox52.IsSage = False
        Me.DmsTextBox52.Location = New System.Drawing.Point(420, 364)
        Me.DmsTextBox52.MultiLine = False
        Me.DmsTextBox52.MultiLineSeperator = "ü"
        Me.DmsTextBox52.Name = "DmsTextBox52"
        Me.DmsTextBox52.Password = False
        Me.DmsTextBox52.RecordName = "Parts"
        Me.DmsTextBox52.SelectionStart = CType(0, Object)
        Me.DmsTextBox52.Size = New System.Drawing.Size(85, 24)
        Me.DmsTextBox52.Svmc = 0
        Me.DmsTextBox52.TabIndex = 49
        Me.DmsTextBox52.Type = DorleVo.DmsTextBox.DataType.ALPHANUMERIC_ONLY
        Me.DmsTextBox52.Visible = False
        Me.DmsTextBox52.Vmc = 0
        '
        'PartsCondCodeLookup
        '
        Me.PartsCondCodeLookup.AllowCreate = False
        Me.PartsCondCodeLookup.Amc = 5
        Me.PartsCondCodeLookup.DefaultValue = ""
        Me.PartsCondCodeLookup.Description = Nothing
        Me.PartsCondCodeLookup.DmsDataControl = Nothing
        Me.PartsCondCodeLookup.DmsRecordName = "Parts"
        Me.PartsCondCodeLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsCondCodeLookup.IsCompany = False
        Me.PartsCondCodeLookup.Location = New System.Drawing.Point(421, 271)
        Me.PartsCondCodeLookup.LookupAmc = "1"
        Me.PartsCondCodeLookup.LookupFileName = "PARAMETERS"
        Me.PartsCondCodeLookup.LookupItemName = "FORD.OWS.PARAMETERS.COND"
        Me.PartsCondCodeLookup.Name = "PartsCondCodeLookup"
        Me.PartsCondCodeLookup.Size = New System.Drawing.Size(148, 24)
        Me.PartsCondCodeLookup.Svmc = 0
        Me.PartsCondCodeLookup.TabIndex = 10
        Me.PartsCondCodeLookup.Value = Nothing
        Me.PartsCondCodeLookup.Vmc = 0
        '
        'PartInvoiceNoLabel
        '
        Me.PartInvoiceNoLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartInvoiceNoLabel.ImageAlign = Nothing
        Me.PartInvoiceNoLabel.Location = New System.Drawing.Point(302, 333)
        Me.PartInvoiceNoLabel.Name = "PartInvoiceNoLabel"
        Me.PartInvoiceNoLabel.Size = New System.Drawing.Size(78, 13)
        Me.PartInvoiceNoLabel.TabIndex = 48
        Me.PartInvoiceNoLabel.Text = "Part Invoice No."
        Me.PartInvoiceNoLabel.TextAlign = Nothing
        '
        'PartInvoiceNoTextBox
        '
        Me.PartInvoiceNoTextBox.Amc = 9
        Me.PartInvoiceNoTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartInvoiceNoTextBox.Appearance.Options.UseFont = True
        Me.PartInvoiceNoTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PartInvoiceNoTextBox.DmsDataControl = Nothing
        Me.PartInvoiceNoTextBox.IsModified = False
        Me.PartInvoiceNoTextBox.IsSage = False
        Me.PartInvoiceNoTextBox.Location = New System.Drawing.Point(421, 332)
        Me.PartInvoiceNoTextBox.MultiLine = False
        Me.PartInvoiceNoTextBox.MultiLineSeperator = "ü"
        Me.PartInvoiceNoTextBox.Name = "PartInvoiceNoTextBox"
        Me.PartInvoiceNoTextBox.Password = False
        Me.PartInvoiceNoTextBox.RecordName = "Parts"
        Me.PartInvoiceNoTextBox.SelectionStart = CType(0, Object)
        Me.PartInvoiceNoTextBox.Size = New System.Drawing.Size(148, 24)
        Me.PartInvoiceNoTextBox.Svmc = 0
        Me.PartInvoiceNoTextBox.TabIndex = 12
        Me.PartInvoiceNoTextBox.Type = DorleVo.DmsTextBox.DataType.ALPHANUMERIC_ONLY
        Me.PartInvoiceNoTextBox.Vmc = 0
        '
        'CausalPartCheckBox
        '
        Me.CausalPartCheckBox.Amc = 8
        Me.CausalPartCheckBox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.CausalPartCheckBox.DmsDataControl = Nothing
        Me.CausalPartCheckBox.enabled = True
        Me.CausalPartCheckBox.FlatStyle = "Flat"
        Me.CausalPartCheckBox.Location = New System.Drawing.Point(373, 240)
        Me.CausalPartCheckBox.Name = "CausalPartCheckBox"
        Me.CausalPartCheckBox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CausalPartCheckBox.Properties.Appearance.Options.UseFont = True
        Me.CausalPartCheckBox.RecordName = "Parts"
        Me.CausalPartCheckBox.Size = New System.Drawing.Size(18, 19)
        Me.CausalPartCheckBox.Svmc = 0
        Me.CausalPartCheckBox.TabIndex = 8
        Me.CausalPartCheckBox.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.CausalPartCheckBox.TextImageRelation = Nothing
        Me.CausalPartCheckBox.UseVisualStyleBackColor = True
        Me.CausalPartCheckBox.Vmc = 0
        '
        'CausalPartLabel
        '
        Me.CausalPartLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CausalPartLabel.ImageAlign = Nothing
        Me.CausalPartLabel.Location = New System.Drawing.Point(302, 243)
        Me.CausalPartLabel.Name = "CausalPartLabel"
        Me.CausalPartLabel.Size = New System.Drawing.Size(55, 13)
        Me.CausalPartLabel.TabIndex = 45
        Me.CausalPartLabel.Text = "Causal Part"
        Me.CausalPartLabel.TextAlign = Nothing
        '
        'PartRequestedLabel
        '
        Me.PartRequestedLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartRequestedLabel.ImageAlign = Nothing
        Me.PartRequestedLabel.Location = New System.Drawing.Point(453, 213)
        Me.PartRequestedLabel.Name = "PartRequestedLabel"
        Me.PartRequestedLabel.Size = New System.Drawing.Size(52, 13)
        Me.PartRequestedLabel.TabIndex = 44
        Me.PartRequestedLabel.Text = "Requested"
        Me.PartRequestedLabel.TextAlign = Nothing
        '
        'PartsRequestedTextBox
        '
        Me.PartsRequestedTextBox.Amc = 64
        Me.PartsRequestedTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsRequestedTextBox.Appearance.Options.UseFont = True
        Me.PartsRequestedTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PartsRequestedTextBox.DmsDataControl = Nothing
        Me.PartsRequestedTextBox.Enabled = False
        Me.PartsRequestedTextBox.IsModified = False
        Me.PartsRequestedTextBox.IsSage = False
        Me.PartsRequestedTextBox.Location = New System.Drawing.Point(555, 213)
        Me.PartsRequestedTextBox.MultiLine = False
        Me.PartsRequestedTextBox.MultiLineSeperator = "ü"
        Me.PartsRequestedTextBox.Name = "PartsRequestedTextBox"
        Me.PartsRequestedTextBox.Password = False
        Me.PartsRequestedTextBox.RecordName = "FordWarrData"
        Me.PartsRequestedTextBox.SelectionStart = CType(0, Object)
        Me.PartsRequestedTextBox.Size = New System.Drawing.Size(148, 24)
        Me.PartsRequestedTextBox.Svmc = 0
        Me.PartsRequestedTextBox.TabIndex = 3
        Me.PartsRequestedTextBox.Type = DorleVo.DmsTextBox.DataType.NUMERIC
        Me.PartsRequestedTextBox.Vmc = 0
        '
        'PartsDAWATextBox
        '
        Me.PartsDAWATextBox.Amc = 63
        Me.PartsDAWATextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsDAWATextBox.Appearance.Options.UseFont = True
        Me.PartsDAWATextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PartsDAWATextBox.DmsDataControl = Nothing
        Me.PartsDAWATextBox.IsModified = False
        Me.PartsDAWATextBox.IsSage = False
        Me.PartsDAWATextBox.Location = New System.Drawing.Point(347, 190)
        Me.PartsDAWATextBox.MultiLine = False
        Me.PartsDAWATextBox.MultiLineSeperator = "ü"
        Me.PartsDAWATextBox.Name = "PartsDAWATextBox"
        Me.PartsDAWATextBox.Password = False
        Me.PartsDAWATextBox.RecordName = "FordWarrData"
        Me.PartsDAWATextBox.SelectionStart = CType(0, Object)
        Me.PartsDAWATextBox.Size = New System.Drawing.Size(68, 24)
        Me.PartsDAWATextBox.Svmc = 0
        Me.PartsDAWATextBox.TabIndex = 1
        Me.PartsDAWATextBox.Type = DorleVo.DmsTextBox.DataType.MONEY
        Me.PartsDAWATextBox.Vmc = 0
        '
        'PartsDAWALabel
        '
        Me.PartsDAWALabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsDAWALabel.ImageAlign = Nothing
        Me.PartsDAWALabel.Location = New System.Drawing.Point(289, 191)
        Me.PartsDAWALabel.Name = "PartsDAWALabel"
        Me.PartsDAWALabel.Size = New System.Drawing.Size(39, 13)
        Me.PartsDAWALabel.TabIndex = 41
        Me.PartsDAWALabel.Text = "Claim %"
        Me.PartsDAWALabel.TextAlign = Nothing
        '
        'TotalPartsCostTextBox
        '
        Me.TotalPartsCostTextBox.Amc = 41
        Me.TotalPartsCostTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPartsCostTextBox.Appearance.Options.UseFont = True
        Me.TotalPartsCostTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TotalPartsCostTextBox.DmsDataControl = Nothing
        Me.TotalPartsCostTextBox.Enabled = False
        Me.TotalPartsCostTextBox.IsModified = False
        Me.TotalPartsCostTextBox.IsSage = False
        Me.TotalPartsCostTextBox.Location = New System.Drawing.Point(555, 190)
        Me.TotalPartsCostTextBox.MultiLine = False
        Me.TotalPartsCostTextBox.MultiLineSeperator = "ü"
        Me.TotalPartsCostTextBox.Name = "TotalPartsCostTextBox"
        Me.TotalPartsCostTextBox.Password = False
        Me.TotalPartsCostTextBox.RecordName = "FordWarrData"
        Me.TotalPartsCostTextBox.SelectionStart = CType(0, Object)
        Me.TotalPartsCostTextBox.Size = New System.Drawing.Size(148, 24)
        Me.TotalPartsCostTextBox.Svmc = 0
        Me.TotalPartsCostTextBox.TabIndex = 2
        Me.TotalPartsCostTextBox.Type = DorleVo.DmsTextBox.DataType.NUMERIC
        Me.TotalPartsCostTextBox.Vmc = 0
        '
        'TotalPartsCostLabel
        '
        Me.TotalPartsCostLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalPartsCostLabel.ImageAlign = Nothing
        Me.TotalPartsCostLabel.Location = New System.Drawing.Point(453, 191)
        Me.TotalPartsCostLabel.Name = "TotalPartsCostLabel"
        Me.TotalPartsCostLabel.Size = New System.Drawing.Size(52, 13)
        Me.TotalPartsCostLabel.TabIndex = 39
        Me.TotalPartsCostLabel.Text = "Parts Total"
        Me.TotalPartsCostLabel.TextAlign = Nothing
        '
        'PartsCondDescTextBox
        '
        Me.PartsCondDescTextBox.Amc = 6
        Me.PartsCondDescTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsCondDescTextBox.Appearance.Options.UseFont = True
        Me.PartsCondDescTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PartsCondDescTextBox.DmsDataControl = Nothing
        Me.PartsCondDescTextBox.IsModified = False
        Me.PartsCondDescTextBox.IsSage = False
        Me.PartsCondDescTextBox.Location = New System.Drawing.Point(421, 302)
        Me.PartsCondDescTextBox.MultiLine = False
        Me.PartsCondDescTextBox.MultiLineSeperator = "ü"
        Me.PartsCondDescTextBox.Name = "PartsCondDescTextBox"
        Me.PartsCondDescTextBox.Password = False
        Me.PartsCondDescTextBox.RecordName = "Parts"
        Me.PartsCondDescTextBox.SelectionStart = CType(0, Object)
        Me.PartsCondDescTextBox.Size = New System.Drawing.Size(148, 24)
        Me.PartsCondDescTextBox.Svmc = 0
        Me.PartsCondDescTextBox.TabIndex = 11
        Me.PartsCondDescTextBox.Type = DorleVo.DmsTextBox.DataType.ALPHANUMERIC_ONLY
        Me.PartsCondDescTextBox.Visible = False
        Me.PartsCondDescTextBox.Vmc = 0
        '
        'PartsCondDescLabel
        '
        Me.PartsCondDescLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsCondDescLabel.ImageAlign = Nothing
        Me.PartsCondDescLabel.Location = New System.Drawing.Point(302, 305)
        Me.PartsCondDescLabel.Name = "PartsCondDescLabel"
        Me.PartsCondDescLabel.Size = New System.Drawing.Size(101, 13)
        Me.PartsCondDescLabel.TabIndex = 37
        Me.PartsCondDescLabel.Text = "Condition Description"
        Me.PartsCondDescLabel.TextAlign = Nothing
        Me.PartsCondDescLabel.Visible = False
        '
        'PartsMarkupApplied
        '
        Me.PartsMarkupApplied.Amc = 7
        Me.PartsMarkupApplied.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.PartsMarkupApplied.DmsDataControl = Nothing
        Me.PartsMarkupApplied.enabled = True
        Me.PartsMarkupApplied.FlatStyle = "Flat"
        Me.PartsMarkupApplied.Location = New System.Drawing.Point(537, 240)
        Me.PartsMarkupApplied.Name = "PartsMarkupApplied"
        Me.PartsMarkupApplied.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsMarkupApplied.Properties.Appearance.Options.UseFont = True
        Me.PartsMarkupApplied.RecordName = "Parts"
        Me.PartsMarkupApplied.Size = New System.Drawing.Size(14, 19)
        Me.PartsMarkupApplied.Svmc = 0
        Me.PartsMarkupApplied.TabIndex = 9
        Me.PartsMarkupApplied.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.PartsMarkupApplied.TextImageRelation = Nothing
        Me.PartsMarkupApplied.UseVisualStyleBackColor = True
        Me.PartsMarkupApplied.Vmc = 0
        '
        'Label36
        '
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.ImageAlign = Nothing
        Me.Label36.Location = New System.Drawing.Point(421, 243)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(101, 13)
        Me.Label36.TabIndex = 35
        Me.Label36.Text = "Parts Markup Applied"
        Me.Label36.TextAlign = Nothing
        '
        'PartsCondCodeLabel
        '
        Me.PartsCondCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsCondCodeLabel.ImageAlign = Nothing
        Me.PartsCondCodeLabel.Location = New System.Drawing.Point(302, 276)
        Me.PartsCondCodeLabel.Name = "PartsCondCodeLabel"
        Me.PartsCondCodeLabel.Size = New System.Drawing.Size(73, 13)
        Me.PartsCondCodeLabel.TabIndex = 34
        Me.PartsCondCodeLabel.Text = "Condition Code"
        Me.PartsCondCodeLabel.TextAlign = Nothing
        '
        'Label34
        '
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(17, 333)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(18, 13)
        Me.Label34.TabIndex = 33
        Me.Label34.Text = "Qty"
        Me.Label34.TextAlign = Nothing
        '
    End Sub

End Class
