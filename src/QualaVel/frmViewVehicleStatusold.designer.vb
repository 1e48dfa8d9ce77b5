Partial Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.btnNonMechPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNonMechPO.Location = New System.Drawing.Point(750, 268)
        Me.btnNonMechPO.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNonMechPO.Name = "btnNonMechPO"
        Me.btnNonMechPO.Size = New System.Drawing.Size(75, 23)
        Me.btnNonMechPO.TabIndex = 14
        Me.btnNonMechPO.Text = "Supplier PO"
        Me.btnNonMechPO.UseVisualStyleBackColor = False
        '
        'DmsLabel30
        '
        Me.DmsLabel30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel30.ImageAlign = Nothing
        Me.DmsLabel30.Location = New System.Drawing.Point(18, 35)
        Me.DmsLabel30.Name = "DmsLabel30"
        Me.DmsLabel30.Size = New System.Drawing.Size(48, 13)
        Me.DmsLabel30.TabIndex = 13
        Me.DmsLabel30.Text = "Workshop"
        Me.DmsLabel30.TextAlign = Nothing
        '
        'tableJobs
        '
        Me.tableJobs.AllowManualSort = False
        Me.tableJobs.AllowMultiSelect = False
        Me.tableJobs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableJobs.Appearance.Options.UseFont = True
        Me.tableJobs.Backcolor = System.Drawing.Color.Empty
        Me.tableJobs.CacheResults = False
        Me.tableJobs.Checked = False
        Me.tableJobs.Cols = 0
        Me.tableJobs.ColumnAutoSize = True
        Me.tableJobs.DmsDataControl = Nothing
        Me.tableJobs.Location = New System.Drawing.Point(18, 54)
        Me.tableJobs.Name = "tableJobs"
        Me.tableJobs.NoRefresh = False
        Me.tableJobs.Size = New System.Drawing.Size(711, 100)
        Me.tableJobs.TabIndex = 12
        Me.tableJobs.TableStyle = DorleVo.DmsTable.Style.Border_With_SingleHeader
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 115
        Me.DmsCheckBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(848, 358)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Ready to Retail ?"
        Me.DmsCheckBox4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.RecordName = "Vehicle"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(240, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 11
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 0
        '
        'btnNonMechComplete
        '
        Me.btnNonMechComplete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNonMechComplete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNonMechComplete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNonMechComplete.Appearance.Options.UseBackColor = True
        Me.btnNonMechComplete.Appearance.Options.UseFont = True
        Me.btnNonMechComplete.Appearance.Options.UseForeColor = True
        Me.btnNonMechComplete.DefaultButton = False
        Me.btnNonMechComplete.DmsDataControl = Nothing
        Me.btnNonMechComplete.Enabled = False
        Me.btnNonMechComplete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNonMechComplete.Location = New System.Drawing.Point(750, 321)
        Me.btnNonMechComplete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNonMechComplete.Name = "btnNonMechComplete"
        Me.btnNonMechComplete.Size = New System.Drawing.Size(75, 23)
        Me.btnNonMechComplete.TabIndex = 9
        Me.btnNonMechComplete.Text = "Complete"
        Me.btnNonMechComplete.UseVisualStyleBackColor = False
        '
        'btnAddMech
        '
        Me.btnAddMech.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddMech.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddMech.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddMech.Appearance.Options.UseBackColor = True
        Me.btnAddMech.Appearance.Options.UseFont = True
        Me.btnAddMech.Appearance.Options.UseForeColor = True
        Me.btnAddMech.DefaultButton = False
        Me.btnAddMech.DmsDataControl = Nothing
        Me.btnAddMech.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddMech.Location = New System.Drawing.Point(1147, 54)
        Me.btnAddMech.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddMech.Name = "btnAddMech"
        Me.btnAddMech.Size = New System.Drawing.Size(75, 23)
        Me.btnAddMech.TabIndex = 7
        Me.btnAddMech.Text = "Add"
        Me.btnAddMech.UseVisualStyleBackColor = False
        '
        'tableNonMechPrep
        '
        Me.tableNonMechPrep.AllowManualSort = False
        Me.tableNonMechPrep.AllowMultiSelect = False
        Me.tableNonMechPrep.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableNonMechPrep.Appearance.Options.UseFont = True
        Me.tableNonMechPrep.Backcolor = System.Drawing.Color.Empty
        Me.tableNonMechPrep.CacheResults = False
        Me.tableNonMechPrep.Checked = False
        Me.tableNonMechPrep.Cols = 0
        Me.tableNonMechPrep.ColumnAutoSize = True
        Me.tableNonMechPrep.DmsDataControl = Nothing
        Me.tableNonMechPrep.Location = New System.Drawing.Point(18, 216)
        Me.tableNonMechPrep.Name = "tableNonMechPrep"
        Me.tableNonMechPrep.NoRefresh = False
        Me.tableNonMechPrep.Size = New System.Drawing.Size(711, 128)
        Me.tableNonMechPrep.TabIndex = 11
        Me.tableNonMechPrep.TableStyle = DorleVo.DmsTable.Style.Border_With_SingleHeader
        '
        'Label85
        '
        Me.Label85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label85.ImageAlign = Nothing
        Me.Label85.Location = New System.Drawing.Point(18, 197)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(74, 13)
        Me.Label85.TabIndex = 10
        Me.Label85.Text = "Non Mechanical"
        Me.Label85.TextAlign = Nothing
        '
        'Label84
        '
        Me.Label84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label84.ImageAlign = Nothing
        Me.Label84.Location = New System.Drawing.Point(760, 26)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(79, 13)
        Me.Label84.TabIndex = 9
        Me.Label84.Text = "Workshop To Do"
        Me.Label84.TextAlign = Nothing
        '
        'btnNonMechRequest
        '
        Me.btnNonMechRequest.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNonMechRequest.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNonMechRequest.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNonMechRequest.Appearance.Options.UseBackColor = True
        Me.btnNonMechRequest.Appearance.Options.UseFont = True
        Me.btnNonMechRequest.Appearance.Options.UseForeColor = True
        Me.btnNonMechRequest.DefaultButton = False
        Me.btnNonMechRequest.DmsDataControl = Nothing
        Me.btnNonMechRequest.Enabled = False
        Me.btnNonMechRequest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNonMechRequest.Location = New System.Drawing.Point(750, 216)
        Me.btnNonMechRequest.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNonMechRequest.Name = "btnNonMechRequest"
        Me.btnNonMechRequest.Size = New System.Drawing.Size(75, 23)
        Me.btnNonMechRequest.TabIndex = 8
        Me.btnNonMechRequest.Text = "Request"
        Me.btnNonMechRequest.UseVisualStyleBackColor = False
        '
        'txtEstPrepCost
        '
        Me.txtEstPrepCost.AIPrompt = ""
        Me.txtEstPrepCost.Amc = 102
        Me.txtEstPrepCost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEstPrepCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstPrepCost.Appearance.Options.UseFont = True
        Me.txtEstPrepCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtEstPrepCost.DmsDataControl = Nothing
        Me.txtEstPrepCost.HintText = ""
        Me.txtEstPrepCost.IsModified = False
        Me.txtEstPrepCost.IsSage = False
        Me.txtEstPrepCost.Location = New System.Drawing.Point(976, 399)
        Me.txtEstPrepCost.MultiLine = False
        Me.txtEstPrepCost.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtEstPrepCost.Name = "txtEstPrepCost"
        Me.txtEstPrepCost.Padding = New System.Windows.Forms.Padding(1)
        Me.txtEstPrepCost.Password = False
        Me.txtEstPrepCost.ReadOnly = False
        Me.txtEstPrepCost.RecordName = "Vehicle"
        Me.txtEstPrepCost.SelectionStart = CType(0, Object)
        Me.txtEstPrepCost.Size = New System.Drawing.Size(112, 24)
        Me.txtEstPrepCost.Svmc = 0
        Me.txtEstPrepCost.TabIndex = 10
        Me.txtEstPrepCost.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtEstPrepCost.Vmc = 0
        Me.txtEstPrepCost.WordWrap = False
        '
        'tableMechRequirements
        '
        Me.tableMechRequirements.AllowManualSort = False
        Me.tableMechRequirements.AllowMultiSelect = False
        Me.tableMechRequirements.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableMechRequirements.Appearance.Options.UseFont = True
        Me.tableMechRequirements.Backcolor = System.Drawing.Color.Empty
        Me.tableMechRequirements.CacheResults = False
        Me.tableMechRequirements.Checked = False
        Me.tableMechRequirements.Cols = 0
        Me.tableMechRequirements.ColumnAutoSize = True
        Me.tableMechRequirements.DmsDataControl = Nothing
        Me.tableMechRequirements.Location = New System.Drawing.Point(760, 54)
        Me.tableMechRequirements.Name = "tableMechRequirements"
        Me.tableMechRequirements.NoRefresh = False
        Me.tableMechRequirements.Size = New System.Drawing.Size(317, 100)
        Me.tableMechRequirements.TabIndex = 0
        Me.tableMechRequirements.TableStyle = DorleVo.DmsTable.Style.Border_With_SingleHeader
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.Appearance.Options.UseFont = True
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(848, 399)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(109, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Total Est. Prep Cost"
        Me.Label11.TextAlign = Nothing
        '
        'Label63
        '
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label63.ImageAlign = Nothing
        Me.Label63.Location = New System.Drawing.Point(14, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(79, 13)
        Me.Label63.TabIndex = 11
        Me.Label63.Text = "Costs to Assign?"
        Me.Label63.TextAlign = Nothing
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 95
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = False
        Me.DmsLookup2.DefaultValue = "0"
        Me.DmsLookup2.Description = New String() {"Yes", "No"}
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Vehicle"
        Me.DmsLookup2.Enabled = False
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(126, 12)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(96, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 12
        Me.DmsLookup2.Value = New String() {"1", "0"}
        Me.DmsLookup2.Vmc = 0
        '
        'TabPxDetails
        '
        Me.TabPxDetails.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TabPxDetails.Appearance.PageClient.Options.UseBackColor = True
        Me.TabPxDetails.Controls.Add(Me.DmsGroupControl2)
        Me.TabPxDetails.Controls.Add(Me.Label104)
        Me.TabPxDetails.Controls.Add(Me.txtPxCount)
        Me.TabPxDetails.Controls.Add(Me.Label61)
        Me.TabPxDetails.Controls.Add(Me.Label60)
        Me.TabPxDetails.Controls.Add(Me.Label58)
        Me.TabPxDetails.Controls.Add(Me.Label57)
        Me.TabPxDetails.Controls.Add(Me.Label56)
        Me.TabPxDetails.Controls.Add(Me.Label55)
        Me.TabPxDetails.Controls.Add(Me.Label54)
        Me.TabPxDetails.Controls.Add(Me.Label53)
        Me.TabPxDetails.Controls.Add(Me.Label52)
        Me.TabPxDetails.Controls.Add(Me.Label51)
        Me.TabPxDetails.Controls.Add(Me.Label50)
        Me.TabPxDetails.Controls.Add(Me.Label49)
        Me.TabPxDetails.Controls.Add(Me.Label48)
        Me.TabPxDetails.Controls.Add(Me.Label47)
        Me.TabPxDetails.Controls.Add(Me.Label46)
        Me.TabPxDetails.Controls.Add(Me.txtPxMiles)
        Me.TabPxDetails.Controls.Add(Me.btnNextPx)
        Me.TabPxDetails.Controls.Add(Me.btnPrevPx)
        Me.TabPxDetails.Controls.Add(Me.txtPxPaymentDate)
        Me.TabPxDetails.Controls.Add(Me.txtPxChqNo)
        Me.TabPxDetails.Controls.Add(Me.txPxSettlementContrad)
        Me.TabPxDetails.Controls.Add(Me.txtPxPaidAmount)
        Me.TabPxDetails.Controls.Add(Me.txtPxSettlementAgreement)
        Me.TabPxDetails.Controls.Add(Me.txtPxSettlementValue)
        Me.TabPxDetails.Controls.Add(Me.txtPxEstimatedFlag)
        Me.TabPxDetails.Controls.Add(Me.txtPxSettlementFinanceCo)
        Me.TabPxDetails.Controls.Add(Me.txtPxSIV)
        Me.TabPxDetails.Controls.Add(Me.txtPxPurchasePrice)
        Me.TabPxDetails.Controls.Add(Me.PxStatus)
        Me.TabPxDetails.Controls.Add(Me.txtPxReg)
        Me.TabPxDetails.Controls.Add(Me.txtPxModel)
        Me.TabPxDetails.Controls.Add(Me.txtPxMake)
        Me.TabPxDetails.Controls.Add(Me.txtPxStockNo)
        Me.TabPxDetails.Name = "TabPxDetails"
        Me.TabPxDetails.Size = New System.Drawing.Size(1132, 602)
        Me.TabPxDetails.Text = "Px Details"
        '
        'DmsGroupControl2
        '
        Me.DmsGroupControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsGroupControl2.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl2.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl2.Controls.Add(Me.pxUnderwritingNotes)
        Me.DmsGroupControl2.Location = New System.Drawing.Point(466, 51)
        Me.DmsGroupControl2.Name = "DmsGroupControl2"
        Me.DmsGroupControl2.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl2.Size = New System.Drawing.Size(458, 197)
        Me.DmsGroupControl2.TabIndex = 83
        Me.DmsGroupControl2.Text = "Underwriting Notes"
        '
        'pxUnderwritingNotes
        '
        Me.pxUnderwritingNotes.AIPrompt = ""
        Me.pxUnderwritingNotes.Amc = 133
        Me.pxUnderwritingNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pxUnderwritingNotes.Appearance.Options.UseFont = True
        Me.pxUnderwritingNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pxUnderwritingNotes.DmsDataControl = Nothing
        Me.pxUnderwritingNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pxUnderwritingNotes.HintText = ""
        Me.pxUnderwritingNotes.IsModified = False
        Me.pxUnderwritingNotes.IsSage = False
        Me.pxUnderwritingNotes.Location = New System.Drawing.Point(4, 23)
        Me.pxUnderwritingNotes.MultiLine = True
        Me.pxUnderwritingNotes.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(126)
        Me.pxUnderwritingNotes.Name = "pxUnderwritingNotes"
        Me.pxUnderwritingNotes.Padding = New System.Windows.Forms.Padding(1)
        Me.pxUnderwritingNotes.Password = False
        Me.pxUnderwritingNotes.ReadOnly = False
        Me.pxUnderwritingNotes.RecordName = "Vehicle"
        Me.pxUnderwritingNotes.SelectionStart = CType(0, Object)
        Me.pxUnderwritingNotes.Size = New System.Drawing.Size(450, 170)
        Me.pxUnderwritingNotes.Svmc = 0
        Me.pxUnderwritingNotes.TabIndex = 80
        Me.pxUnderwritingNotes.Type = DorleVo.DmsTextBox.DataType.Text
        Me.pxUnderwritingNotes.Vmc = 1
        Me.pxUnderwritingNotes.WordWrap = False
        '
        'Label104
        '
        Me.Label104.Appearance.Options.UseTextOptions = True
        Me.Label104.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label104.ImageAlign = Nothing
        Me.Label104.Location = New System.Drawing.Point(72, 129)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(36, 13)
        Me.Label104.TabIndex = 81
        Me.Label104.Text = "Mileage"
        Me.Label104.TextAlign = Nothing
        '
        'txtPxCount
        '
        Me.txtPxCount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtPxCount.ImageAlign = Nothing
        Me.txtPxCount.Location = New System.Drawing.Point(479, 25)
        Me.txtPxCount.Name = "txtPxCount"
        Me.txtPxCount.Size = New System.Drawing.Size(0, 13)
        Me.txtPxCount.TabIndex = 79
        Me.txtPxCount.TextAlign = Nothing
        Me.txtPxCount.Visible = False
        '
        'Label61
        '
        Me.Label61.Appearance.Options.UseTextOptions = True
        Me.Label61.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label61.ImageAlign = Nothing
        Me.Label61.Location = New System.Drawing.Point(484, 348)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(68, 13)
        Me.Label61.TabIndex = 78
        Me.Label61.Text = "Payment Date"
        Me.Label61.TextAlign = Nothing
        '
        'Label60
        '
        Me.Label60.Appearance.Options.UseTextOptions = True
        Me.Label60.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label60.ImageAlign = Nothing
        Me.Label60.Location = New System.Drawing.Point(466, 314)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(86, 13)
        Me.Label60.TabIndex = 77
        Me.Label60.Text = "Chq/Payment Ref"
        Me.Label60.TextAlign = Nothing
        '
        'Label58
        '
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.ImageAlign = Nothing
        Me.Label58.Location = New System.Drawing.Point(180, 306)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(173, 13)
        Me.Label58.TabIndex = 76
        Me.Label58.Text = "(confirm by entering agreement ref)"
        Me.Label58.TextAlign = "BottomLeft"
        '
        'Label57
        '
        Me.Label57.Appearance.Options.UseTextOptions = True
        Me.Label57.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label57.ImageAlign = Nothing
        Me.Label57.Location = New System.Drawing.Point(532, 283)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(20, 13)
        Me.Label57.TabIndex = 73
        Me.Label57.Text = "Paid"
        Me.Label57.TextAlign = Nothing
        '
        'Label56
        '
        Me.Label56.Appearance.Options.UseTextOptions = True
        Me.Label56.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label56.ImageAlign = Nothing
        Me.Label56.Location = New System.Drawing.Point(39, 362)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(69, 13)
        Me.Label56.TabIndex = 70
        Me.Label56.Text = "Agreement No"
        Me.Label56.TextAlign = Nothing
        '
        'Label55
        '
        Me.Label55.Appearance.Options.UseTextOptions = True
        Me.Label55.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label55.ImageAlign = Nothing
        Me.Label55.Location = New System.Drawing.Point(56, 328)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(52, 13)
        Me.Label55.TabIndex = 67
        Me.Label55.Text = "Settlement"
        Me.Label55.TextAlign = Nothing
        '
        'Label54
        '
        Me.Label54.Appearance.Options.UseTextOptions = True
        Me.Label54.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.ImageAlign = Nothing
        Me.Label54.Location = New System.Drawing.Point(55, 275)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(53, 13)
        Me.Label54.TabIndex = 62
        Me.Label54.Text = "Finance Co"
        Me.Label54.TextAlign = Nothing
        '
        'Label53
        '
        Me.Label53.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Appearance.Options.UseFont = True
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.ImageAlign = Nothing
        Me.Label53.Location = New System.Drawing.Point(5, 252)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(64, 13)
        Me.Label53.TabIndex = 61
        Me.Label53.Text = "Settlement:"
        Me.Label53.TextAlign = Nothing
        '
        'Label52
        '
        Me.Label52.Appearance.Options.UseTextOptions = True
        Me.Label52.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label52.ImageAlign = Nothing
        Me.Label52.Location = New System.Drawing.Point(80, 219)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(28, 13)
        Me.Label52.TabIndex = 58
        Me.Label52.Text = "S.I.V."
        Me.Label52.TextAlign = Nothing
        '
        'Label51
        '
        Me.Label51.Appearance.Options.UseTextOptions = True
        Me.Label51.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.ImageAlign = Nothing
        Me.Label51.Location = New System.Drawing.Point(38, 189)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(70, 13)
        Me.Label51.TabIndex = 55
        Me.Label51.Text = "Purchase Price"
        Me.Label51.TextAlign = Nothing
        '
        'Label50
        '
        Me.Label50.Appearance.Options.UseTextOptions = True
        Me.Label50.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.ImageAlign = Nothing
        Me.Label50.Location = New System.Drawing.Point(77, 158)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(31, 13)
        Me.Label50.TabIndex = 52
        Me.Label50.Text = "Status"
        Me.Label50.TextAlign = Nothing
        '
        'Label49
        '
        Me.Label49.Appearance.Options.UseTextOptions = True
        Me.Label49.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label49.ImageAlign = Nothing
        Me.Label49.Location = New System.Drawing.Point(73, 104)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 13)
        Me.Label49.TabIndex = 51
        Me.Label49.Text = "Reg No"
        Me.Label49.TextAlign = Nothing
        '
        'Label48
        '
        Me.Label48.Appearance.Options.UseTextOptions = True
        Me.Label48.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label48.ImageAlign = Nothing
        Me.Label48.Location = New System.Drawing.Point(80, 77)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(28, 13)
        Me.Label48.TabIndex = 48
        Me.Label48.Text = "Model"
        Me.Label48.TextAlign = Nothing
        '
        'Label47
        '
        Me.Label47.Appearance.Options.UseTextOptions = True
        Me.Label47.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label47.ImageAlign = Nothing
        Me.Label47.Location = New System.Drawing.Point(83, 46)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(25, 13)
        Me.Label47.TabIndex = 45
        Me.Label47.Text = "Make"
        Me.Label47.TextAlign = Nothing
        '
        'Label46
        '
        Me.Label46.Appearance.Options.UseTextOptions = True
        Me.Label46.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Label46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label46.ImageAlign = Nothing
        Me.Label46.Location = New System.Drawing.Point(66, 17)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(42, 13)
        Me.Label46.TabIndex = 42
        Me.Label46.Text = "Stock No"
        Me.Label46.TextAlign = Nothing
        '
        'txtPxMiles
        '
        Me.txtPxMiles.AIPrompt = ""
        Me.txtPxMiles.Amc = 150
        Me.txtPxMiles.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxMiles.Appearance.Options.UseFont = True
        Me.txtPxMiles.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxMiles.DmsDataControl = Nothing
        Me.txtPxMiles.Enabled = False
        Me.txtPxMiles.HintText = ""
        Me.txtPxMiles.IsModified = False
        Me.txtPxMiles.IsSage = False
        Me.txtPxMiles.Location = New System.Drawing.Point(136, 131)
        Me.txtPxMiles.MultiLine = False
        Me.txtPxMiles.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtPxMiles.Name = "txtPxMiles"
        Me.txtPxMiles.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPxMiles.Password = False
        Me.txtPxMiles.ReadOnly = True
        Me.txtPxMiles.RecordName = "Vehicle"
        Me.txtPxMiles.SelectionStart = CType(0, Object)
        Me.txtPxMiles.Size = New System.Drawing.Size(97, 23)
        Me.txtPxMiles.Svmc = 0
        Me.txtPxMiles.TabIndex = 49
        Me.txtPxMiles.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtPxMiles.Vmc = 1
        Me.txtPxMiles.WordWrap = False
        '
        'btnNextPx
        '
        Me.btnNextPx.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNextPx.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextPx.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNextPx.Appearance.Options.UseBackColor = True
        Me.btnNextPx.Appearance.Options.UseFont = True
        Me.btnNextPx.Appearance.Options.UseForeColor = True
        Me.btnNextPx.DefaultButton = False
        Me.btnNextPx.DmsDataControl = Nothing
        Me.btnNextPx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextPx.Location = New System.Drawing.Point(522, 18)
        Me.btnNextPx.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNextPx.Name = "btnNextPx"
        Me.btnNextPx.Size = New System.Drawing.Size(57, 23)
        Me.btnNextPx.TabIndex = 75
        Me.btnNextPx.TabStop = False
        Me.btnNextPx.Text = ">>>"
        Me.btnNextPx.UseVisualStyleBackColor = False
        Me.btnNextPx.Visible = False
        '
        'btnPrevPx
        '
        Me.btnPrevPx.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrevPx.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrevPx.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrevPx.Appearance.Options.UseBackColor = True
        Me.btnPrevPx.Appearance.Options.UseFont = True
        Me.btnPrevPx.Appearance.Options.UseForeColor = True
        Me.btnPrevPx.DefaultButton = False
        Me.btnPrevPx.DmsDataControl = Nothing
        Me.btnPrevPx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrevPx.Location = New System.Drawing.Point(388, 18)
        Me.btnPrevPx.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPrevPx.Name = "btnPrevPx"
        Me.btnPrevPx.Size = New System.Drawing.Size(57, 23)
        Me.btnPrevPx.TabIndex = 74
        Me.btnPrevPx.TabStop = False
        Me.btnPrevPx.Text = "<<<"
        Me.btnPrevPx.UseVisualStyleBackColor = False
        Me.btnPrevPx.Visible = False
        '
        'txtPxPaymentDate
        '
        Me.txtPxPaymentDate.AIPrompt = ""
        Me.txtPxPaymentDate.Amc = 90
        Me.txtPxPaymentDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxPaymentDate.Appearance.Options.UseFont = True
        Me.txtPxPaymentDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxPaymentDate.DmsDataControl = Nothing
        Me.txtPxPaymentDate.Enabled = False
        Me.txtPxPaymentDate.HintText = ""
        Me.txtPxPaymentDate.IsModified = False
        Me.txtPxPaymentDate.IsSage = False
        Me.txtPxPaymentDate.Location = New System.Drawing.Point(586, 348)
        Me.txtPxPaymentDate.MultiLine = False
        Me.txtPxPaymentDate.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtPxPaymentDate.Name = "txtPxPaymentDate"
        Me.txtPxPaymentDate.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPxPaymentDate.Password = False
        Me.txtPxPaymentDate.ReadOnly = False
        Me.txtPxPaymentDate.RecordName = "Vehicle"
        Me.txtPxPaymentDate.SelectionStart = CType(0, Object)
        Me.txtPxPaymentDate.Size = New System.Drawing.Size(97, 25)
        Me.txtPxPaymentDate.Svmc = 3
        Me.txtPxPaymentDate.TabIndex = 66
        Me.txtPxPaymentDate.Type = DorleVo.DmsTextBox.DataType.Date
        Me.txtPxPaymentDate.Vmc = 1
        Me.txtPxPaymentDate.WordWrap = False
        '
        'txtPxChqNo
        '
        Me.txtPxChqNo.AIPrompt = ""
        Me.txtPxChqNo.Amc = 90
        Me.txtPxChqNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxChqNo.Appearance.Options.UseFont = True
        Me.txtPxChqNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxChqNo.DmsDataControl = Nothing
        Me.txtPxChqNo.Enabled = False
        Me.txtPxChqNo.HintText = ""
        Me.txtPxChqNo.IsModified = False
        Me.txtPxChqNo.IsSage = False
        Me.txtPxChqNo.Location = New System.Drawing.Point(586, 314)
        Me.txtPxChqNo.MultiLine = False
        Me.txtPxChqNo.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtPxChqNo.Name = "txtPxChqNo"
        Me.txtPxChqNo.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPxChqNo.Password = False
        Me.txtPxChqNo.ReadOnly = False
        Me.txtPxChqNo.RecordName = "Vehicle"
        Me.txtPxChqNo.SelectionStart = CType(0, Object)
        Me.txtPxChqNo.Size = New System.Drawing.Size(97, 24)
        Me.txtPxChqNo.Svmc = 2
        Me.txtPxChqNo.TabIndex = 65
        Me.txtPxChqNo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtPxChqNo.Vmc = 1
        Me.txtPxChqNo.WordWrap = False
        '
        'txPxSettlementContrad
        '
        Me.txPxSettlementContrad.Amc = 92
        Me.txPxSettlementContrad.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txPxSettlementContrad.DmsDataControl = Nothing
        Me.txPxSettlementContrad.enabled = False
        Me.txPxSettlementContrad.FlatStyle = "Flat"
        Me.txPxSettlementContrad.Location = New System.Drawing.Point(510, 385)
        Me.txPxSettlementContrad.Name = "txPxSettlementContrad"
        Me.txPxSettlementContrad.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPxSettlementContrad.Properties.Appearance.Options.UseFont = True
        Me.txPxSettlementContrad.Properties.Caption = "Contra'd ?"
        Me.txPxSettlementContrad.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txPxSettlementContrad.RecordName = "Vehicle"
        Me.txPxSettlementContrad.Size = New System.Drawing.Size(94, 19)
        Me.txPxSettlementContrad.Svmc = 0
        Me.txPxSettlementContrad.TabIndex = 68
        Me.txPxSettlementContrad.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.txPxSettlementContrad.TextImageRelation = Nothing
        Me.txPxSettlementContrad.UseVisualStyleBackColor = False
        Me.txPxSettlementContrad.Vmc = 1
        '
        'txtPxPaidAmount
        '
        Me.txtPxPaidAmount.AIPrompt = ""
        Me.txtPxPaidAmount.Amc = 91
        Me.txtPxPaidAmount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxPaidAmount.Appearance.Options.UseFont = True
        Me.txtPxPaidAmount.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxPaidAmount.DmsDataControl = Nothing
        Me.txtPxPaidAmount.Enabled = False
        Me.txtPxPaidAmount.HintText = ""
        Me.txtPxPaidAmount.IsModified = False
        Me.txtPxPaidAmount.IsSage = False
        Me.txtPxPaidAmount.Location = New System.Drawing.Point(586, 278)
        Me.txtPxPaidAmount.MultiLine = False
        Me.txtPxPaidAmount.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtPxPaidAmount.Name = "txtPxPaidAmount"
        Me.txtPxPaidAmount.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPxPaidAmount.Password = False
        Me.txtPxPaidAmount.ReadOnly = False
        Me.txtPxPaidAmount.RecordName = "Vehicle"
        Me.txtPxPaidAmount.SelectionStart = CType(0, Object)
        Me.txtPxPaidAmount.Size = New System.Drawing.Size(97, 23)
        Me.txtPxPaidAmount.Svmc = 1
        Me.txtPxPaidAmount.TabIndex = 63
        Me.txtPxPaidAmount.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtPxPaidAmount.Vmc = 1
        Me.txtPxPaidAmount.WordWrap = False
        '
        'txtPxSettlementAgreement
        '
        Me.txtPxSettlementAgreement.AIPrompt = ""
        Me.txtPxSettlementAgreement.Amc = 90
        Me.txtPxSettlementAgreement.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxSettlementAgreement.Appearance.Options.UseFont = True
        Me.txtPxSettlementAgreement.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxSettlementAgreement.DmsDataControl = Nothing
        Me.txtPxSettlementAgreement.Enabled = False
        Me.txtPxSettlementAgreement.HintText = ""
        Me.txtPxSettlementAgreement.IsModified = False
        Me.txtPxSettlementAgreement.IsSage = False
        Me.txtPxSettlementAgreement.Location = New System.Drawing.Point(134, 362)
        Me.txtPxSettlementAgreement.MultiLine = False
        Me.txtPxSettlementAgreement.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtPxSettlementAgreement.Name = "txtPxSettlementAgreement"
        Me.txtPxSettlementAgreement.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPxSettlementAgreement.Password = False
        Me.txtPxSettlementAgreement.ReadOnly = False
        Me.txtPxSettlementAgreement.RecordName = "Vehicle"
        Me.txtPxSettlementAgreement.SelectionStart = CType(0, Object)
        Me.txtPxSettlementAgreement.Size = New System.Drawing.Size(264, 24)
        Me.txtPxSettlementAgreement.Svmc = 1
        Me.txtPxSettlementAgreement.TabIndex = 60
        Me.txtPxSettlementAgreement.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtPxSettlementAgreement.Vmc = 1
        Me.txtPxSettlementAgreement.WordWrap = False
        '
        'txtPxSettlementValue
        '
        Me.txtPxSettlementValue.AIPrompt = ""
        Me.txtPxSettlementValue.Amc = 89
        Me.txtPxSettlementValue.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxSettlementValue.Appearance.Options.UseFont = True
        Me.txtPxSettlementValue.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxSettlementValue.DmsDataControl = Nothing
        Me.txtPxSettlementValue.Enabled = False
        Me.txtPxSettlementValue.HintText = ""
        Me.txtPxSettlementValue.IsModified = False
        Me.txtPxSettlementValue.IsSage = False
        Me.txtPxSettlementValue.Location = New System.Drawing.Point(135, 328)
        Me.txtPxSettlementValue.MultiLine = False
        Me.txtPxSettlementValue.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtPxSettlementValue.Name = "txtPxSettlementValue"
        Me.txtPxSettlementValue.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPxSettlementValue.Password = False
        Me.txtPxSettlementValue.ReadOnly = False
        Me.txtPxSettlementValue.RecordName = "Vehicle"
        Me.txtPxSettlementValue.SelectionStart = CType(0, Object)
        Me.txtPxSettlementValue.Size = New System.Drawing.Size(96, 24)
        Me.txtPxSettlementValue.Svmc = 0
        Me.txtPxSettlementValue.TabIndex = 59
        Me.txtPxSettlementValue.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtPxSettlementValue.Vmc = 1
        Me.txtPxSettlementValue.WordWrap = False
        '
        'txtPxEstimatedFlag
        '
        Me.txtPxEstimatedFlag.Amc = 88
        Me.txtPxEstimatedFlag.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtPxEstimatedFlag.DmsDataControl = Nothing
        Me.txtPxEstimatedFlag.enabled = False
        Me.txtPxEstimatedFlag.FlatStyle = "Flat"
        Me.txtPxEstimatedFlag.Location = New System.Drawing.Point(57, 305)
        Me.txtPxEstimatedFlag.Name = "txtPxEstimatedFlag"
        Me.txtPxEstimatedFlag.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxEstimatedFlag.Properties.Appearance.Options.UseFont = True
        Me.txtPxEstimatedFlag.Properties.Caption = "Estimated"
        Me.txtPxEstimatedFlag.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPxEstimatedFlag.RecordName = "Vehicle"
        Me.txtPxEstimatedFlag.Size = New System.Drawing.Size(104, 19)
        Me.txtPxEstimatedFlag.Svmc = 0
        Me.txtPxEstimatedFlag.TabIndex = 57
        Me.txtPxEstimatedFlag.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtPxEstimatedFlag.TextImageRelation = Nothing
        Me.txtPxEstimatedFlag.UseVisualStyleBackColor = False
        Me.txtPxEstimatedFlag.Vmc = 1
        '
        'txtPxSettlementFinanceCo
        '
        Me.txtPxSettlementFinanceCo.AIPrompt = ""
        Me.txtPxSettlementFinanceCo.Amc = 87
        Me.txtPxSettlementFinanceCo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPxSettlementFinanceCo.Appearance.Options.UseFont = True
        Me.txtPxSettlementFinanceCo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPxSettlementFinanceCo.DmsDataControl = Nothing
        Me.txtPxSettlementFinanceCo.Enabled = False
        Me.txtPxSettlementFinanceCo.HintText = ""
        Me.txtPxSettlementFinanceCo.IsModified = False
        Me.txtPxSettlementFinanceCo.IsSage = False
        Me.txtPxSettlementFinanceCo.Location = New System.Drawing.Point(135, 275)
        Me.txtPxSettlementFinanceCo.MultiLine = False
        Me.txtPxSettlementFinanceCo.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtPxSettlementFinanceCo.Name = "txtPxSettlementFinanceCo"
        Me.txtPxSettlementFinanceCo.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPxSettlementFinanceCo.Password = False
        Me.txtPxSettlementFinanceCo.ReadOnly = False
    End Sub

End Class
