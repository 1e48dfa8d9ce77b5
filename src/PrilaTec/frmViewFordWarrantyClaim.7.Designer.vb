Partial Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(17, 305)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 13)
        Me.Label33.TabIndex = 32
        Me.Label33.Text = "Unit Price"
        Me.Label33.TextAlign = Nothing

        Me.DmsTextBox22.Amc = 4
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(135, 334)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.RecordName = "Parts"
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(85, 24)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 7
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.None
        Me.DmsTextBox22.Vmc = 0
        Me.DmsTextBox21.Amc = 3
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(135, 302)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.RecordName = "Parts"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(85, 24)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 6
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.None
        Me.DmsTextBox21.Vmc = 0
        Me.DmsTextBox20.Amc = 2
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(135, 272)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.RecordName = "Parts"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(148, 24)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 5
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.None
        Me.DmsTextBox20.Vmc = 0
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(16, 276)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(49, 13)
        Me.Label32.TabIndex = 27
        Me.Label32.Text = "Finis Code"
        Me.Label32.TextAlign = Nothing
        Me.PartAppealActionLookup.AllowCreate = False
        Me.PartAppealActionLookup.Amc = 1
        Me.PartAppealActionLookup.DefaultValue = ""
        Me.PartAppealActionLookup.Description = Nothing
        Me.PartAppealActionLookup.DmsDataControl = Nothing
        Me.PartAppealActionLookup.DmsRecordName = "Parts"
        Me.PartAppealActionLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartAppealActionLookup.IsCompany = False
        Me.PartAppealActionLookup.Location = New System.Drawing.Point(135, 242)
        Me.PartAppealActionLookup.LookupAmc = "13"
        Me.PartAppealActionLookup.LookupFileName = "PARAMETERS"
        Me.PartAppealActionLookup.LookupItemName = "FORD.OWS.PARAMETERS"
        Me.PartAppealActionLookup.Name = "PartAppealActionLookup"
        Me.PartAppealActionLookup.Size = New System.Drawing.Size(148, 24)
        Me.PartAppealActionLookup.Svmc = 0
        Me.PartAppealActionLookup.TabIndex = 4
        Me.PartAppealActionLookup.Value = Nothing
        Me.PartAppealActionLookup.Vmc = 0
        Me.PartAppealActionLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartAppealActionLabel.ImageAlign = Nothing
        Me.PartAppealActionLabel.Location = New System.Drawing.Point(16, 243)
        Me.PartAppealActionLabel.Name = "PartAppealActionLabel"
        Me.PartAppealActionLabel.Size = New System.Drawing.Size(94, 13)
        Me.PartAppealActionLabel.TabIndex = 20
        Me.PartAppealActionLabel.Text = "Appeal Action Code"
        Me.PartAppealActionLabel.TextAlign = Nothing
        Me.Label23.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Label23.Appearance.Options.UseForeColor = True
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(17, 15)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(25, 13)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "Parts"
        Me.Label23.TextAlign = Nothing

        Me.SavePartLineButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavePartLineButton.Appearance.Options.UseFont = True
        Me.SavePartLineButton.DefaultButton = False
        Me.SavePartLineButton.Enabled = False
        Me.SavePartLineButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavePartLineButton.Location = New System.Drawing.Point(595, 333)
        Me.SavePartLineButton.Name = "SavePartLineButton"
        Me.SavePartLineButton.Size = New System.Drawing.Size(84, 23)
        Me.SavePartLineButton.TabIndex = 15
        Me.SavePartLineButton.Text = "Save Part Line"
        Me.SavePartLineButton.UseVisualStyleBackColor = False
        Me.DeletePartLineButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeletePartLineButton.Appearance.Options.UseFont = True
        Me.DeletePartLineButton.DefaultButton = False
        Me.DeletePartLineButton.Enabled = False
        Me.DeletePartLineButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeletePartLineButton.Location = New System.Drawing.Point(595, 305)
        Me.DeletePartLineButton.Name = "DeletePartLineButton"
        Me.DeletePartLineButton.Size = New System.Drawing.Size(84, 23)
        Me.DeletePartLineButton.TabIndex = 14
        Me.DeletePartLineButton.Text = "Delete Part Line"
        Me.DeletePartLineButton.UseVisualStyleBackColor = False
        Me.AddPartLineButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddPartLineButton.Appearance.Options.UseFont = True
        Me.AddPartLineButton.DefaultButton = False
        Me.AddPartLineButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddPartLineButton.Location = New System.Drawing.Point(595, 271)
        Me.AddPartLineButton.Name = "AddPartLineButton"
        Me.AddPartLineButton.Size = New System.Drawing.Size(84, 23)
        Me.AddPartLineButton.TabIndex = 13
        Me.AddPartLineButton.Text = "Add Part Line"
        Me.AddPartLineButton.UseVisualStyleBackColor = False
        Me.tblParts.AllowManualSort = False
        Me.tblParts.AllowMultiSelect = False
        Me.tblParts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblParts.Appearance.Options.UseFont = True
        Me.tblParts.Backcolor = System.Drawing.Color.Empty
        Me.tblParts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblParts.Checked = False
        Me.tblParts.Cols = 7
        Me.tblParts.ColumnAutoSize = True
        Me.tblParts.DmsDataControl = Nothing
        Me.tblParts.Location = New System.Drawing.Point(20, 40)
        Me.tblParts.Name = "tblParts"
        Me.tblParts.NoRefresh = False
        Me.tblParts.Size = New System.Drawing.Size(684, 143)
        Me.tblParts.TabIndex = 6
        Me.tblParts.TableStyle = DorleVo.DmsTable.Style.DataGrid
        Me.TabMisc.Controls.Add(Me.DmsLabel26)
        Me.TabMisc.Controls.Add(Me.DmsTextBox53)
        Me.TabMisc.Controls.Add(Me.MiscAppealActionLookup)
        Me.TabMisc.Controls.Add(Me.MiscAppealActionLabel)
        Me.TabMisc.Controls.Add(Me.ExpenseDaysTextBox)
        Me.TabMisc.Controls.Add(Me.ExpenseDaysLabel)
        Me.TabMisc.Controls.Add(Me.MiscDAWATextBox)
        Me.TabMisc.Controls.Add(Me.MiscDAWALabel)
        Me.TabMisc.Controls.Add(Me.MiscRequestedLabel)
        Me.TabMisc.Controls.Add(Me.MiscRequestedTextBox)
        Me.TabMisc.Controls.Add(Me.ExpenseTotalCostTextBox)
        Me.TabMisc.Controls.Add(Me.ExpenseHeaderLabel)
        Me.TabMisc.Controls.Add(Me.ExpenseTotalCostLabel)
        Me.TabMisc.Controls.Add(Me.ExpenseCostTextBox)
        Me.TabMisc.Controls.Add(Me.ExpenseCostLabel)
        Me.TabMisc.Controls.Add(Me.ExpenseInvoiceLabel)
        Me.TabMisc.Controls.Add(Me.ExpenseHoursLabel)
        Me.TabMisc.Controls.Add(Me.ExpenseCodeLabel)
        Me.TabMisc.Controls.Add(Me.ExpenseInvoiceTextBox)
        Me.TabMisc.Controls.Add(Me.ExpenseHoursTextBox)
        Me.TabMisc.Controls.Add(Me.ExpenseCodeLookup)
        Me.TabMisc.Controls.Add(Me.SaveMiscLineButton)
        Me.TabMisc.Controls.Add(Me.DeleteMiscLineButton)
        Me.TabMisc.Controls.Add(Me.AddMiscLineButton)
        Me.TabMisc.Controls.Add(Me.tblMisc)
        Me.TabMisc.Name = "TabMisc"
        Me.TabMisc.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMisc.Size = New System.Drawing.Size(754, 445)
        Me.TabMisc.Text = "Miscellaneous"
        Me.DmsLabel26.Enabled = False
        Me.DmsLabel26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel26.ImageAlign = Nothing
        Me.DmsLabel26.Location = New System.Drawing.Point(16, 353)
        Me.DmsLabel26.Name = "DmsLabel26"
        Me.DmsLabel26.Size = New System.Drawing.Size(82, 13)
        Me.DmsLabel26.TabIndex = 51
        Me.DmsLabel26.Text = "Fleet Discount %"
        Me.DmsLabel26.TextAlign = Nothing
        Me.DmsLabel26.Visible = False
        Me.DmsTextBox53.Amc = 5
        Me.DmsTextBox53.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox53.Appearance.Options.UseFont = True
        Me.DmsTextBox53.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox53.DmsDataControl = Nothing
        Me.DmsTextBox53.Enabled = False
        Me.DmsTextBox53.IsModified = False
        Me.DmsTextBox53.IsSage = False
        Me.DmsTextBox53.Location = New System.Drawing.Point(129, 353)
        Me.DmsTextBox53.MultiLine = False
        Me.DmsTextBox53.MultiLineSeperator = "ü"
        Me.DmsTextBox53.Name = "DmsTextBox53"
        Me.DmsTextBox53.Password = False
        Me.DmsTextBox53.RecordName = "Misc"
        Me.DmsTextBox53.SelectionStart = 0
        Me.DmsTextBox53.Size = New System.Drawing.Size(83, 24)
        Me.DmsTextBox53.Svmc = 0
        Me.DmsTextBox53.TabIndex = 50
        Me.DmsTextBox53.Type = DorleVo.DmsTextBox.DataType.None
        Me.DmsTextBox53.Visible = False
        Me.DmsTextBox53.Vmc = 0
        Me.MiscAppealActionLookup.AllowCreate = False
        Me.MiscAppealActionLookup.Amc = 6
        Me.MiscAppealActionLookup.DefaultValue = ""
        Me.MiscAppealActionLookup.Description = Nothing
        Me.MiscAppealActionLookup.DmsDataControl = Nothing
        Me.MiscAppealActionLookup.DmsRecordName = "Misc"
        Me.MiscAppealActionLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiscAppealActionLookup.IsCompany = False
        Me.MiscAppealActionLookup.Location = New System.Drawing.Point(129, 232)
        Me.MiscAppealActionLookup.LookupAmc = "13"
        Me.MiscAppealActionLookup.LookupFileName = "PARAMETERS"
        Me.MiscAppealActionLookup.LookupItemName = "FORD.OWS.PARAMETERS"
        Me.MiscAppealActionLookup.Name = "MiscAppealActionLookup"
        Me.MiscAppealActionLookup.Size = New System.Drawing.Size(148, 23)
        Me.MiscAppealActionLookup.Svmc = 0
        Me.MiscAppealActionLookup.TabIndex = 4
        Me.MiscAppealActionLookup.Value = Nothing
        Me.MiscAppealActionLookup.Vmc = 0
        Me.MiscAppealActionLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MiscAppealActionLabel.ImageAlign = Nothing
        Me.MiscAppealActionLabel.Location = New System.Drawing.Point(16, 232)
        Me.MiscAppealActionLabel.Name = "MiscAppealActionLabel"
        Me.MiscAppealActionLabel.Size = New System.Drawing.Size(94, 13)
        Me.MiscAppealActionLabel.TabIndex = 49
        Me.MiscAppealActionLabel.Text = "Appeal Action Code"
        Me.MiscAppealActionLabel.TextAlign = Nothing
        Me.ExpenseDaysTextBox.Amc = 5
        Me.ExpenseDaysTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseDaysTextBox.Appearance.Options.UseFont = True
        Me.ExpenseDaysTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExpenseDaysTextBox.DmsDataControl = Nothing
        Me.ExpenseDaysTextBox.IsModified = False
        Me.ExpenseDaysTextBox.IsSage = False
        Me.ExpenseDaysTextBox.Location = New System.Drawing.Point(129, 323)
        Me.ExpenseDaysTextBox.MultiLine = False
        Me.ExpenseDaysTextBox.MultiLineSeperator = "ü"
        Me.ExpenseDaysTextBox.Name = "ExpenseDaysTextBox"
        Me.ExpenseDaysTextBox.Password = False
        Me.ExpenseDaysTextBox.RecordName = "Misc"
        Me.ExpenseDaysTextBox.SelectionStart = 0
        Me.ExpenseDaysTextBox.Size = New System.Drawing.Size(83, 24)
        Me.ExpenseDaysTextBox.Svmc = 0
        Me.ExpenseDaysTextBox.TabIndex = 7
        Me.ExpenseDaysTextBox.Type = DorleVo.DmsTextBox.DataType.None
        Me.ExpenseDaysTextBox.Vmc = 0
        Me.ExpenseDaysLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpenseDaysLabel.ImageAlign = Nothing
        Me.ExpenseDaysLabel.Location = New System.Drawing.Point(16, 323)
        Me.ExpenseDaysLabel.Name = "ExpenseDaysLabel"
        Me.ExpenseDaysLabel.Size = New System.Drawing.Size(24, 13)
        Me.ExpenseDaysLabel.TabIndex = 48
        Me.ExpenseDaysLabel.Text = "Days"
        Me.ExpenseDaysLabel.TextAlign = Nothing
        Me.MiscDAWATextBox.Amc = 65
        Me.MiscDAWATextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiscDAWATextBox.Appearance.Options.UseFont = True
        Me.MiscDAWATextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MiscDAWATextBox.DmsDataControl = Nothing
        Me.MiscDAWATextBox.IsModified = False
        Me.MiscDAWATextBox.IsSage = False
        Me.MiscDAWATextBox.Location = New System.Drawing.Point(299, 191)
        Me.MiscDAWATextBox.MultiLine = False
        Me.MiscDAWATextBox.MultiLineSeperator = "ü"
        Me.MiscDAWATextBox.Name = "MiscDAWATextBox"
        Me.MiscDAWATextBox.Password = False
        Me.MiscDAWATextBox.RecordName = "FordWarrData"
        Me.MiscDAWATextBox.SelectionStart = 0
        Me.MiscDAWATextBox.Size = New System.Drawing.Size(68, 24)
        Me.MiscDAWATextBox.Svmc = 0
        Me.MiscDAWATextBox.TabIndex = 1
        Me.MiscDAWATextBox.Type = DorleVo.DmsTextBox.DataType.Number
        Me.MiscDAWATextBox.Vmc = 0
        Me.MiscDAWALabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MiscDAWALabel.ImageAlign = Nothing
        Me.MiscDAWALabel.Location = New System.Drawing.Point(238, 191)
        Me.MiscDAWALabel.Name = "MiscDAWALabel"
        Me.MiscDAWALabel.Size = New System.Drawing.Size(39, 13)
        Me.MiscDAWALabel.TabIndex = 46
        Me.MiscDAWALabel.Text = "Claim %"
        Me.MiscDAWALabel.TextAlign = Nothing
        Me.MiscRequestedLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MiscRequestedLabel.ImageAlign = Nothing
        Me.MiscRequestedLabel.Location = New System.Drawing.Point(426, 221)
        Me.MiscRequestedLabel.Name = "MiscRequestedLabel"
        Me.MiscRequestedLabel.Size = New System.Drawing.Size(52, 13)
        Me.MiscRequestedLabel.TabIndex = 45
        Me.MiscRequestedLabel.Text = "Requested"
        Me.MiscRequestedLabel.TextAlign = Nothing
        Me.MiscRequestedTextBox.Amc = 66
        Me.MiscRequestedTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiscRequestedTextBox.Appearance.Options.UseFont = True
        Me.MiscRequestedTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MiscRequestedTextBox.DmsDataControl = Nothing
        Me.MiscRequestedTextBox.Enabled = False
        Me.MiscRequestedTextBox.IsModified = False
        Me.MiscRequestedTextBox.IsSage = False
        Me.MiscRequestedTextBox.Location = New System.Drawing.Point(554, 221)
        Me.MiscRequestedTextBox.MultiLine = False
        Me.MiscRequestedTextBox.MultiLineSeperator = "ü"
        Me.MiscRequestedTextBox.Name = "MiscRequestedTextBox"
        Me.MiscRequestedTextBox.Password = False
        Me.MiscRequestedTextBox.RecordName = "FordWarrData"
        Me.MiscRequestedTextBox.SelectionStart = 0
        Me.MiscRequestedTextBox.Size = New System.Drawing.Size(148, 24)
        Me.MiscRequestedTextBox.Svmc = 0
        Me.MiscRequestedTextBox.TabIndex = 3
        Me.MiscRequestedTextBox.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.MiscRequestedTextBox.Vmc = 0
        Me.ExpenseTotalCostTextBox.Amc = 42
        Me.ExpenseTotalCostTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseTotalCostTextBox.Appearance.Options.UseFont = True
        Me.ExpenseTotalCostTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExpenseTotalCostTextBox.DmsDataControl = Nothing
        Me.ExpenseTotalCostTextBox.Enabled = False
        Me.ExpenseTotalCostTextBox.IsModified = False
        Me.ExpenseTotalCostTextBox.IsSage = False
        Me.ExpenseTotalCostTextBox.Location = New System.Drawing.Point(554, 191)
        Me.ExpenseTotalCostTextBox.MultiLine = False
        Me.ExpenseTotalCostTextBox.MultiLineSeperator = "ü"
        Me.ExpenseTotalCostTextBox.Name = "ExpenseTotalCostTextBox"
        Me.ExpenseTotalCostTextBox.Password = False
        Me.ExpenseTotalCostTextBox.RecordName = "FordWarrData"
        Me.ExpenseTotalCostTextBox.SelectionStart = 0
        Me.ExpenseTotalCostTextBox.Size = New System.Drawing.Size(148, 24)
        Me.ExpenseTotalCostTextBox.Svmc = 0
        Me.ExpenseTotalCostTextBox.TabIndex = 2
        Me.ExpenseTotalCostTextBox.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.ExpenseTotalCostTextBox.Vmc = 0
        Me.ExpenseHeaderLabel.Appearance.ForeColor = System.Drawing.Color.Red
        Me.ExpenseHeaderLabel.Appearance.Options.UseForeColor = True
        Me.ExpenseHeaderLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpenseHeaderLabel.ImageAlign = Nothing
        Me.ExpenseHeaderLabel.Location = New System.Drawing.Point(17, 15)
        Me.ExpenseHeaderLabel.Name = "ExpenseHeaderLabel"
        Me.ExpenseHeaderLabel.Size = New System.Drawing.Size(46, 13)
        Me.ExpenseHeaderLabel.TabIndex = 37
        Me.ExpenseHeaderLabel.Text = "Expenses"
        Me.ExpenseHeaderLabel.TextAlign = Nothing
        Me.ExpenseTotalCostLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpenseTotalCostLabel.ImageAlign = Nothing
        Me.ExpenseTotalCostLabel.Location = New System.Drawing.Point(426, 191)
        Me.ExpenseTotalCostLabel.Name = "ExpenseTotalCostLabel"
        Me.ExpenseTotalCostLabel.Size = New System.Drawing.Size(92, 13)
        Me.ExpenseTotalCostLabel.TabIndex = 36
        Me.ExpenseTotalCostLabel.Text = "Miscellaneous Total"
        Me.ExpenseTotalCostLabel.TextAlign = Nothing
        Me.ExpenseCostTextBox.Amc = 4
        Me.ExpenseCostTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseCostTextBox.Appearance.Options.UseFont = True
        Me.ExpenseCostTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExpenseCostTextBox.DmsDataControl = Nothing
        Me.ExpenseCostTextBox.IsModified = False
        Me.ExpenseCostTextBox.IsSage = False
        Me.ExpenseCostTextBox.Location = New System.Drawing.Point(410, 292)
        Me.ExpenseCostTextBox.MultiLine = False
        Me.ExpenseCostTextBox.MultiLineSeperator = "ü"
        Me.ExpenseCostTextBox.Name = "ExpenseCostTextBox"
        Me.ExpenseCostTextBox.Password = False
        Me.ExpenseCostTextBox.RecordName = "Misc"
        Me.ExpenseCostTextBox.SelectionStart = 0
        Me.ExpenseCostTextBox.Size = New System.Drawing.Size(86, 24)
        Me.ExpenseCostTextBox.Svmc = 0
        Me.ExpenseCostTextBox.TabIndex = 8
        Me.ExpenseCostTextBox.Type = DorleVo.DmsTextBox.DataType.None
        Me.ExpenseCostTextBox.Vmc = 0
        Me.ExpenseCostLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpenseCostLabel.ImageAlign = Nothing
        Me.ExpenseCostLabel.Location = New System.Drawing.Point(336, 296)
        Me.ExpenseCostLabel.Name = "ExpenseCostLabel"
        Me.ExpenseCostLabel.Size = New System.Drawing.Size(22, 13)
        Me.ExpenseCostLabel.TabIndex = 34
        Me.ExpenseCostLabel.Text = "Cost"
        Me.ExpenseCostLabel.TextAlign = Nothing
        Me.ExpenseInvoiceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpenseInvoiceLabel.ImageAlign = Nothing
        Me.ExpenseInvoiceLabel.Location = New System.Drawing.Point(16, 292)
        Me.ExpenseInvoiceLabel.Name = "ExpenseInvoiceLabel"
        Me.ExpenseInvoiceLabel.Size = New System.Drawing.Size(75, 13)
        Me.ExpenseInvoiceLabel.TabIndex = 33
        Me.ExpenseInvoiceLabel.Text = "Invoice Number"
        Me.ExpenseInvoiceLabel.TextAlign = Nothing
        Me.ExpenseHoursLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpenseHoursLabel.ImageAlign = Nothing
        Me.ExpenseHoursLabel.Location = New System.Drawing.Point(330, 319)
        Me.ExpenseHoursLabel.Name = "ExpenseHoursLabel"
        Me.ExpenseHoursLabel.Size = New System.Drawing.Size(28, 13)
        Me.ExpenseHoursLabel.TabIndex = 32
        Me.ExpenseHoursLabel.Text = "Hours"
        Me.ExpenseHoursLabel.TextAlign = Nothing
        Me.ExpenseCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpenseCodeLabel.ImageAlign = Nothing
        Me.ExpenseCodeLabel.Location = New System.Drawing.Point(16, 262)
        Me.ExpenseCodeLabel.Name = "ExpenseCodeLabel"
        Me.ExpenseCodeLabel.Size = New System.Drawing.Size(69, 13)
        Me.ExpenseCodeLabel.TabIndex = 31
        Me.ExpenseCodeLabel.Text = "Expense Code"
        Me.ExpenseCodeLabel.TextAlign = Nothing
        Me.ExpenseInvoiceTextBox.Amc = 2
        Me.ExpenseInvoiceTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseInvoiceTextBox.Appearance.Options.UseFont = True
        Me.ExpenseInvoiceTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExpenseInvoiceTextBox.DmsDataControl = Nothing
        Me.ExpenseInvoiceTextBox.IsModified = False
        Me.ExpenseInvoiceTextBox.IsSage = False
        Me.ExpenseInvoiceTextBox.Location = New System.Drawing.Point(129, 292)
        Me.ExpenseInvoiceTextBox.MultiLine = False
        Me.ExpenseInvoiceTextBox.MultiLineSeperator = "ü"
        Me.ExpenseInvoiceTextBox.Name = "ExpenseInvoiceTextBox"
        Me.ExpenseInvoiceTextBox.Password = False
        Me.ExpenseInvoiceTextBox.RecordName = "Misc"
        Me.ExpenseInvoiceTextBox.SelectionStart = 0
        Me.ExpenseInvoiceTextBox.Size = New System.Drawing.Size(148, 24)
        Me.ExpenseInvoiceTextBox.Svmc = 0
        Me.ExpenseInvoiceTextBox.TabIndex = 6
        Me.ExpenseInvoiceTextBox.Type = DorleVo.DmsTextBox.DataType.None
        Me.ExpenseInvoiceTextBox.Vmc = 0
        Me.ExpenseHoursTextBox.Amc = 3
        Me.ExpenseHoursTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseHoursTextBox.Appearance.Options.UseFont = True
        Me.ExpenseHoursTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExpenseHoursTextBox.DmsDataControl = Nothing
        Me.ExpenseHoursTextBox.IsModified = False
        Me.ExpenseHoursTextBox.IsSage = False
        Me.ExpenseHoursTextBox.Location = New System.Drawing.Point(410, 324)
        Me.ExpenseHoursTextBox.MultiLine = False
        Me.ExpenseHoursTextBox.MultiLineSeperator = "ü"
        Me.ExpenseHoursTextBox.Name = "ExpenseHoursTextBox"
        Me.ExpenseHoursTextBox.Password = False
        Me.ExpenseHoursTextBox.RecordName = "Misc"
        Me.ExpenseHoursTextBox.SelectionStart = 0
        Me.ExpenseHoursTextBox.Size = New System.Drawing.Size(86, 24)
        Me.ExpenseHoursTextBox.Svmc = 0
        Me.ExpenseHoursTextBox.TabIndex = 9
        Me.ExpenseHoursTextBox.Type = DorleVo.DmsTextBox.DataType.None
        Me.ExpenseHoursTextBox.Vmc = 0
        Me.ExpenseCodeLookup.AllowCreate = False
        Me.ExpenseCodeLookup.Amc = 1
        Me.ExpenseCodeLookup.DefaultValue = ""
        Me.ExpenseCodeLookup.Description = Nothing
        Me.ExpenseCodeLookup.DmsDataControl = Nothing
        Me.ExpenseCodeLookup.DmsRecordName = "Misc"
        Me.ExpenseCodeLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpenseCodeLookup.IsCompany = False
        Me.ExpenseCodeLookup.Location = New System.Drawing.Point(129, 262)
        Me.ExpenseCodeLookup.LookupAmc = "10"
        Me.ExpenseCodeLookup.LookupFileName = "PARAMETERS"
        Me.ExpenseCodeLookup.LookupItemName = "FORD.OWS.PARAMETERS"
        Me.ExpenseCodeLookup.Name = "ExpenseCodeLookup"
        Me.ExpenseCodeLookup.Size = New System.Drawing.Size(286, 24)
        Me.ExpenseCodeLookup.Svmc = 0
        Me.ExpenseCodeLookup.TabIndex = 5
        Me.ExpenseCodeLookup.Value = Nothing
        Me.ExpenseCodeLookup.Vmc = 0

        Me.SaveMiscLineButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveMiscLineButton.Appearance.Options.UseFont = True
        Me.SaveMiscLineButton.DefaultButton = False
        Me.SaveMiscLineButton.Enabled = False
        Me.SaveMiscLineButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveMiscLineButton.Location = New System.Drawing.Point(593, 324)
        Me.SaveMiscLineButton.Name = "SaveMiscLineButton"
        Me.SaveMiscLineButton.Size = New System.Drawing.Size(84, 23)
        Me.SaveMiscLineButton.TabIndex = 12
        Me.SaveMiscLineButton.Text = "Save Misc Line"
        Me.SaveMiscLineButton.UseVisualStyleBackColor = False
        Me.DeleteMiscLineButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteMiscLineButton.Appearance.Options.UseFont = True
        Me.DeleteMiscLineButton.DefaultButton = False
        Me.DeleteMiscLineButton.Enabled = False
        Me.DeleteMiscLineButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteMiscLineButton.Location = New System.Drawing.Point(593, 295)
        Me.DeleteMiscLineButton.Name = "DeleteMiscLineButton"
        Me.DeleteMiscLineButton.Size = New System.Drawing.Size(84, 23)
        Me.DeleteMiscLineButton.TabIndex = 11
        Me.DeleteMiscLineButton.Text = "Delete Misc Line"
        Me.DeleteMiscLineButton.UseVisualStyleBackColor = False
        Me.AddMiscLineButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddMiscLineButton.Appearance.Options.UseFont = True
        Me.AddMiscLineButton.DefaultButton = False
        Me.AddMiscLineButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddMiscLineButton.Location = New System.Drawing.Point(593, 266)
        Me.AddMiscLineButton.Name = "AddMiscLineButton"
        Me.AddMiscLineButton.Size = New System.Drawing.Size(84, 23)
        Me.AddMiscLineButton.TabIndex = 10
        Me.AddMiscLineButton.Text = "Add Misc Line"
        Me.AddMiscLineButton.UseVisualStyleBackColor = False
        Me.tblMisc.AllowManualSort = False
        Me.tblMisc.AllowMultiSelect = False
        Me.tblMisc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblMisc.Appearance.Options.UseFont = True
        Me.tblMisc.Backcolor = System.Drawing.Color.Empty
        Me.tblMisc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblMisc.Checked = False
        Me.tblMisc.Cols = 5
        Me.tblMisc.ColumnAutoSize = True
        Me.tblMisc.DmsDataControl = Nothing
        Me.tblMisc.Location = New System.Drawing.Point(20, 40)
        Me.tblMisc.Name = "tblMisc"
        Me.tblMisc.NoRefresh = False
        Me.tblMisc.Size = New System.Drawing.Size(685, 142)
        Me.tblMisc.TabIndex = 18
        Me.tblMisc.TableStyle = DorleVo.DmsTable.Style.DataGrid
        Me.tabComments.Controls.Add(Me.CommentsLabel)
        Me.tabComments.Controls.Add(Me.RCDCommentLabel)
        Me.tabComments.Controls.Add(Me.DealerCommentLabel)
        Me.tabComments.Controls.Add(Me.CustomerCommentLabel)
        Me.tabComments.Controls.Add(Me.RCDCommentTextBox)
        Me.tabComments.Controls.Add(Me.DealerCommentTextBox)
        Me.tabComments.Controls.Add(Me.CustomerCommentTextBox)
        Me.tabComments.Name = "tabComments"
        Me.tabComments.Padding = New System.Windows.Forms.Padding(3)
        Me.tabComments.Size = New System.Drawing.Size(754, 445)
        Me.tabComments.Text = "Comments"
        Me.CommentsLabel.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CommentsLabel.Appearance.Options.UseForeColor = True
        Me.CommentsLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CommentsLabel.ImageAlign = Nothing
        Me.CommentsLabel.Location = New System.Drawing.Point(17, 15)
        Me.CommentsLabel.Name = "CommentsLabel"
        Me.CommentsLabel.Size = New System.Drawing.Size(50, 13)
        Me.CommentsLabel.TabIndex = 41
        Me.CommentsLabel.Text = "Comments"
        Me.CommentsLabel.TextAlign = Nothing
        Me.RCDCommentLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RCDCommentLabel.ImageAlign = Nothing
        Me.RCDCommentLabel.Location = New System.Drawing.Point(17, 273)
        Me.RCDCommentLabel.Name = "RCDCommentLabel"
        Me.RCDCommentLabel.Size = New System.Drawing.Size(75, 13)
        Me.RCDCommentLabel.TabIndex = 40
        Me.RCDCommentLabel.Text = "Ford Comments"
        Me.RCDCommentLabel.TextAlign = Nothing
        Me.DealerCommentLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DealerCommentLabel.ImageAlign = Nothing
        Me.DealerCommentLabel.Location = New System.Drawing.Point(17, 170)
        Me.DealerCommentLabel.Name = "DealerCommentLabel"
        Me.DealerCommentLabel.Size = New System.Drawing.Size(81, 13)
        Me.DealerCommentLabel.TabIndex = 39
        Me.DealerCommentLabel.Text = "Technician Notes"
        Me.DealerCommentLabel.TextAlign = Nothing
        Me.CustomerCommentLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerCommentLabel.ImageAlign = Nothing
        Me.CustomerCommentLabel.Location = New System.Drawing.Point(17, 71)
        Me.CustomerCommentLabel.Name = "CustomerCommentLabel"
        Me.CustomerCommentLabel.Size = New System.Drawing.Size(77, 13)
        Me.CustomerCommentLabel.TabIndex = 38
        Me.CustomerCommentLabel.Text = "Customer Notes"
        Me.CustomerCommentLabel.TextAlign = Nothing
        Me.RCDCommentTextBox.Amc = 47
        Me.RCDCommentTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDCommentTextBox.Appearance.Options.UseFont = True
        Me.RCDCommentTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.RCDCommentTextBox.DmsDataControl = Nothing
        Me.RCDCommentTextBox.IsModified = False
        Me.RCDCommentTextBox.IsSage = False
        Me.RCDCommentTextBox.Location = New System.Drawing.Point(130, 270)
        Me.RCDCommentTextBox.MultiLine = True
        Me.RCDCommentTextBox.MultiLineSeperator = "ü"
        Me.RCDCommentTextBox.Name = "RCDCommentTextBox"
        Me.RCDCommentTextBox.Password = False
        Me.RCDCommentTextBox.RecordName = "FordWarrData"
        Me.RCDCommentTextBox.SelectionStart = 0
        Me.RCDCommentTextBox.Size = New System.Drawing.Size(573, 76)
        Me.RCDCommentTextBox.Svmc = 0
        Me.RCDCommentTextBox.TabIndex = 3
        Me.RCDCommentTextBox.Type = DorleVo.DmsTextBox.DataType.None
        Me.RCDCommentTextBox.Vmc = 0
        Me.DealerCommentTextBox.Amc = 46
        Me.DealerCommentTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DealerCommentTextBox.Appearance.Options.UseFont = True
        Me.DealerCommentTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DealerCommentTextBox.DmsDataControl = Nothing
        Me.DealerCommentTextBox.IsModified = False
        Me.DealerCommentTextBox.IsSage = False
        Me.DealerCommentTextBox.Location = New System.Drawing.Point(130, 170)
        Me.DealerCommentTextBox.MultiLine = True
        Me.DealerCommentTextBox.MultiLineSeperator = "ü"
        Me.DealerCommentTextBox.Name = "DealerCommentTextBox"
        Me.DealerCommentTextBox.Password = False
        Me.DealerCommentTextBox.RecordName = "FordWarrData"
        Me.DealerCommentTextBox.SelectionStart = 0
        Me.DealerCommentTextBox.Size = New System.Drawing.Size(573, 87)
        Me.DealerCommentTextBox.Svmc = 0
        Me.DealerCommentTextBox.TabIndex = 2
        Me.DealerCommentTextBox.Type = DorleVo.DmsTextBox.DataType.None
        Me.DealerCommentTextBox.Vmc = 0
        Me.CustomerCommentTextBox.Amc = 45
        Me.CustomerCommentTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerCommentTextBox.Appearance.Options.UseFont = True
        Me.CustomerCommentTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CustomerCommentTextBox.DmsDataControl = Nothing
        Me.CustomerCommentTextBox.IsModified = False
        Me.CustomerCommentTextBox.IsSage = False
        Me.CustomerCommentTextBox.Location = New System.Drawing.Point(130, 70)
        Me.CustomerCommentTextBox.MultiLine = True
        Me.CustomerCommentTextBox.MultiLineSeperator = "ü"
        Me.CustomerCommentTextBox.Name = "CustomerCommentTextBox"
        Me.CustomerCommentTextBox.Password = False
        Me.CustomerCommentTextBox.RecordName = "FordWarrData"
        Me.CustomerCommentTextBox.SelectionStart = 0
        Me.CustomerCommentTextBox.Size = New System.Drawing.Size(573, 84)
        Me.CustomerCommentTextBox.Svmc = 0
        Me.CustomerCommentTextBox.TabIndex = 1
        Me.CustomerCommentTextBox.Type = DorleVo.DmsTextBox.DataType.None
        Me.CustomerCommentTextBox.Vmc = 0
        Me.tabDiagnostics.Controls.Add(Me.ReplacementDOTTextBox7)
        Me.tabDiagnostics.Controls.Add(Me.ReplacementDOTTextBox6)
        Me.tabDiagnostics.Controls.Add(Me.ReplacementDOTTextBox5)
        Me.tabDiagnostics.Controls.Add(Me.ReplacementDOTTextBox4)
        Me.tabDiagnostics.Controls.Add(Me.ReplacementDOTTextBox3)
        Me.tabDiagnostics.Controls.Add(Me.ReplacementDOTTextBox2)
        Me.tabDiagnostics.Controls.Add(Me.ReplacedDOTTextBox7)
        Me.tabDiagnostics.Controls.Add(Me.ReplacedDOTTextBox6)
        Me.tabDiagnostics.Controls.Add(Me.ReplacedDOTTextBox5)
        Me.tabDiagnostics.Controls.Add(Me.ReplacedDOTTextBox4)
        Me.tabDiagnostics.Controls.Add(Me.ReplacedDOTTextBox3)
        Me.tabDiagnostics.Controls.Add(Me.ReplacedDOTTextBox2)
        Me.tabDiagnostics.Controls.Add(Me.ReplacementDOTTextBox1)
        Me.tabDiagnostics.Controls.Add(Me.ReplacedDOTTextBox1)
        Me.tabDiagnostics.Controls.Add(Me.DmsLabel23)
        Me.tabDiagnostics.Controls.Add(Me.DmsLabel22)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox50)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox49)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox48)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox47)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox46)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox45)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox44)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox43)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox42)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox41)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox40)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox39)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox38)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox37)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox36)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox35)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox34)
        Me.tabDiagnostics.Controls.Add(Me.UndefDTCTextBox10)
        Me.tabDiagnostics.Controls.Add(Me.UndefDTCTextBox9)
        Me.tabDiagnostics.Controls.Add(Me.UndefDTCTextBox8)
        Me.tabDiagnostics.Controls.Add(Me.UndefDTCTextBox7)
        Me.tabDiagnostics.Controls.Add(Me.ChassisDTCTextBox10)
        Me.tabDiagnostics.Controls.Add(Me.ChassisDTCTextBox9)
        Me.tabDiagnostics.Controls.Add(Me.ChassisDTCTextBox8)
        Me.tabDiagnostics.Controls.Add(Me.ChassisDTCTextBox7)
        Me.tabDiagnostics.Controls.Add(Me.BodyDTCTextBox10)
        Me.tabDiagnostics.Controls.Add(Me.BodyDTCTextBox9)
        Me.tabDiagnostics.Controls.Add(Me.BodyDTCTextBox8)
        Me.tabDiagnostics.Controls.Add(Me.BodyDTCTextBox7)
        Me.tabDiagnostics.Controls.Add(Me.KOERTextBox10)
        Me.tabDiagnostics.Controls.Add(Me.KOERTextBox9)
        Me.tabDiagnostics.Controls.Add(Me.KOERTextBox8)
        Me.tabDiagnostics.Controls.Add(Me.KOERTextBox7)
        Me.tabDiagnostics.Controls.Add(Me.KOECTextBox10)
        Me.tabDiagnostics.Controls.Add(Me.KOECTextBox9)
        Me.tabDiagnostics.Controls.Add(Me.KOECTextBox8)
        Me.tabDiagnostics.Controls.Add(Me.KOECTextBox7)
        Me.tabDiagnostics.Controls.Add(Me.KOEDTextBox10)
        Me.tabDiagnostics.Controls.Add(Me.KOEDTextBox9)
        Me.tabDiagnostics.Controls.Add(Me.KOEDTextBox8)
        Me.tabDiagnostics.Controls.Add(Me.KOEDTextBox7)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox9)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox8)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox7)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox6)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox5)
        Me.tabDiagnostics.Controls.Add(Me.DmsTextBox4)
        Me.tabDiagnostics.Controls.Add(Me.DmsLabel1)
    End Sub

End Class
