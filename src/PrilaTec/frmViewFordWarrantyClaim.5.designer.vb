Partial Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.ApprovalCodeTextBox3.DmsDataControl = Nothing
        Me.ApprovalCodeTextBox3.IsModified = False
        Me.ApprovalCodeTextBox3.IsSage = False
        Me.ApprovalCodeTextBox3.Location = New System.Drawing.Point(299, 231)
        Me.ApprovalCodeTextBox3.MultiLine = False
        Me.ApprovalCodeTextBox3.MultiLineSeperator = "ü"
        Me.ApprovalCodeTextBox3.Name = "ApprovalCodeTextBox3"
        Me.ApprovalCodeTextBox3.Password = False
        Me.ApprovalCodeTextBox3.RecordName = "FordWarrData"
        Me.ApprovalCodeTextBox3.SelectionStart = 0
        Me.ApprovalCodeTextBox3.Size = New System.Drawing.Size(80, 24)
        Me.ApprovalCodeTextBox3.Svmc = 0
        Me.ApprovalCodeTextBox3.TabIndex = 23
        Me.ApprovalCodeTextBox3.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.ApprovalCodeTextBox3.Vmc = 5
        '
        'ApprovalCodeTextBox2
        '
        Me.ApprovalCodeTextBox2.Amc = 6
        Me.ApprovalCodeTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApprovalCodeTextBox2.Appearance.Options.UseFont = True
        Me.ApprovalCodeTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ApprovalCodeTextBox2.DmsDataControl = Nothing
        Me.ApprovalCodeTextBox2.IsModified = False
        Me.ApprovalCodeTextBox2.IsSage = False
        Me.ApprovalCodeTextBox2.Location = New System.Drawing.Point(213, 231)
        Me.ApprovalCodeTextBox2.MultiLine = False
        Me.ApprovalCodeTextBox2.MultiLineSeperator = "ü"
        Me.ApprovalCodeTextBox2.Name = "ApprovalCodeTextBox2"
        Me.ApprovalCodeTextBox2.Password = False
        Me.ApprovalCodeTextBox2.RecordName = "FordWarrData"
        Me.ApprovalCodeTextBox2.SelectionStart = 0
        Me.ApprovalCodeTextBox2.Size = New System.Drawing.Size(80, 24)
        Me.ApprovalCodeTextBox2.Svmc = 0
        Me.ApprovalCodeTextBox2.TabIndex = 22
        Me.ApprovalCodeTextBox2.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.ApprovalCodeTextBox2.Vmc = 4
        '
        'OutMileageTextBox
        '
        Me.OutMileageTextBox.Amc = 7
        Me.OutMileageTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutMileageTextBox.Appearance.Options.UseFont = True
        Me.OutMileageTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OutMileageTextBox.DmsDataControl = Nothing
        Me.OutMileageTextBox.IsModified = False
        Me.OutMileageTextBox.IsSage = False
        Me.OutMileageTextBox.Location = New System.Drawing.Point(492, 103)
        Me.OutMileageTextBox.MultiLine = False
        Me.OutMileageTextBox.MultiLineSeperator = "ü"
        Me.OutMileageTextBox.Name = "OutMileageTextBox"
        Me.OutMileageTextBox.Password = False
        Me.OutMileageTextBox.RecordName = "FordWarrData"
        Me.OutMileageTextBox.SelectionStart = 0
        Me.OutMileageTextBox.Size = New System.Drawing.Size(51, 24)
        Me.OutMileageTextBox.Svmc = 0
        Me.OutMileageTextBox.TabIndex = 13
        Me.OutMileageTextBox.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.OutMileageTextBox.Vmc = 2
        '
        'OutMileageLabel
        '
        Me.OutMileageLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OutMileageLabel.ImageAlign = Nothing
        Me.OutMileageLabel.Location = New System.Drawing.Point(451, 103)
        Me.OutMileageLabel.Name = "OutMileageLabel"
        Me.OutMileageLabel.Size = New System.Drawing.Size(25, 13)
        Me.OutMileageLabel.TabIndex = 61
        Me.OutMileageLabel.Text = "- Out"
        Me.OutMileageLabel.TextAlign = Nothing
        '
        'RepairDateClosedTextBox
        '
        Me.RepairDateClosedTextBox.Amc = 60
        Me.RepairDateClosedTextBox.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepairDateClosedTextBox.Appearance.Options.UseFont = True
        Me.RepairDateClosedTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.RepairDateClosedTextBox.DmsDataControl = Nothing
        Me.RepairDateClosedTextBox.IsModified = False
        Me.RepairDateClosedTextBox.IsSage = False
        Me.RepairDateClosedTextBox.Location = New System.Drawing.Point(382, 133)
        Me.RepairDateClosedTextBox.MultiLine = False
        Me.RepairDateClosedTextBox.MultiLineSeperator = "ü"
        Me.RepairDateClosedTextBox.Name = "RepairDateClosedTextBox"
        Me.RepairDateClosedTextBox.Password = False
        Me.RepairDateClosedTextBox.RecordName = "FordWarrData"
        Me.RepairDateClosedTextBox.SelectionStart = 0
        Me.RepairDateClosedTextBox.Size = New System.Drawing.Size(123, 24)
        Me.RepairDateClosedTextBox.Svmc = 0
        Me.RepairDateClosedTextBox.TabIndex = 16
        Me.RepairDateClosedTextBox.Type = DorleVo.DmsTextBox.DataType.TypeDate
        Me.RepairDateClosedTextBox.Vmc = 2
        '
        'RepairDateClosedLabel
        '
        Me.RepairDateClosedLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepairDateClosedLabel.ImageAlign = Nothing
        Me.RepairDateClosedLabel.Location = New System.Drawing.Point(268, 133)
        Me.RepairDateClosedLabel.Name = "RepairDateClosedLabel"
        Me.RepairDateClosedLabel.Size = New System.Drawing.Size(92, 13)
        Me.RepairDateClosedLabel.TabIndex = 59
        Me.RepairDateClosedLabel.Text = "Repair Closed Date"
        Me.RepairDateClosedLabel.TextAlign = Nothing
        '
        'ManualSubCodeTextBox
        '
        Me.ManualSubCodeTextBox.Amc = 29
        Me.ManualSubCodeTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManualSubCodeTextBox.Appearance.Options.UseFont = True
        Me.ManualSubCodeTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ManualSubCodeTextBox.DmsDataControl = Nothing
        Me.ManualSubCodeTextBox.IsModified = False
        Me.ManualSubCodeTextBox.IsSage = False
        Me.ManualSubCodeTextBox.Location = New System.Drawing.Point(127, 198)
        Me.ManualSubCodeTextBox.MultiLine = False
        Me.ManualSubCodeTextBox.MultiLineSeperator = "ü"
        Me.ManualSubCodeTextBox.Name = "ManualSubCodeTextBox"
        Me.ManualSubCodeTextBox.Password = False
        Me.ManualSubCodeTextBox.RecordName = "FordWarrData"
        Me.ManualSubCodeTextBox.SelectionStart = 0
        Me.ManualSubCodeTextBox.Size = New System.Drawing.Size(80, 24)
        Me.ManualSubCodeTextBox.Svmc = 0
        Me.ManualSubCodeTextBox.TabIndex = 19
        Me.ManualSubCodeTextBox.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.ManualSubCodeTextBox.Vmc = 1
        '
        'RepairDateOpenTextBox
        '
        Me.RepairDateOpenTextBox.Amc = 60
        Me.RepairDateOpenTextBox.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepairDateOpenTextBox.Appearance.Options.UseFont = True
        Me.RepairDateOpenTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.RepairDateOpenTextBox.DmsDataControl = Nothing
        Me.RepairDateOpenTextBox.IsModified = False
        Me.RepairDateOpenTextBox.IsSage = False
        Me.RepairDateOpenTextBox.Location = New System.Drawing.Point(128, 133)
        Me.RepairDateOpenTextBox.MultiLine = False
        Me.RepairDateOpenTextBox.MultiLineSeperator = "ü"
        Me.RepairDateOpenTextBox.Name = "RepairDateOpenTextBox"
        Me.RepairDateOpenTextBox.Password = False
        Me.RepairDateOpenTextBox.RecordName = "FordWarrData"
        Me.RepairDateOpenTextBox.SelectionStart = 0
        Me.RepairDateOpenTextBox.Size = New System.Drawing.Size(123, 24)
        Me.RepairDateOpenTextBox.Svmc = 0
        Me.RepairDateOpenTextBox.TabIndex = 15
        Me.RepairDateOpenTextBox.Type = DorleVo.DmsTextBox.DataType.TypeDate
        Me.RepairDateOpenTextBox.Vmc = 1
        '
        'RepairDateOpenLabel
        '
        Me.RepairDateOpenLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepairDateOpenLabel.ImageAlign = Nothing
        Me.RepairDateOpenLabel.Location = New System.Drawing.Point(8, 133)
        Me.RepairDateOpenLabel.Name = "RepairDateOpenLabel"
        Me.RepairDateOpenLabel.Size = New System.Drawing.Size(98, 13)
        Me.RepairDateOpenLabel.TabIndex = 54
        Me.RepairDateOpenLabel.Text = "Repair Opened Date"
        Me.RepairDateOpenLabel.TextAlign = Nothing
        '
        'RepairNoLookup
        '
        Me.RepairNoLookup.AllowCreate = False
        Me.RepairNoLookup.Amc = 31
        Me.RepairNoLookup.DefaultValue = ""
        Me.RepairNoLookup.Description = Nothing
        Me.RepairNoLookup.DmsDataControl = Nothing
        Me.RepairNoLookup.DmsRecordName = "FordWarrData"
        Me.RepairNoLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepairNoLookup.IsCompany = False
        Me.RepairNoLookup.Location = New System.Drawing.Point(128, 11)
        Me.RepairNoLookup.LookupAmc = "1"
        Me.RepairNoLookup.LookupFileName = "FORD.WARRANTY.CLAIM"
        Me.RepairNoLookup.LookupItemName = ""
        Me.RepairNoLookup.Name = "RepairNoLookup"
        Me.RepairNoLookup.Size = New System.Drawing.Size(52, 25)
        Me.RepairNoLookup.Svmc = 0
        Me.RepairNoLookup.TabIndex = 1
        Me.RepairNoLookup.Value = Nothing
        Me.RepairNoLookup.Vmc = 0
        '
        'AddNewRepairButton
        '
        Me.AddNewRepairButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddNewRepairButton.Appearance.Options.UseFont = True
        Me.AddNewRepairButton.DefaultButton = True
        Me.AddNewRepairButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddNewRepairButton.Location = New System.Drawing.Point(211, 11)
        Me.AddNewRepairButton.Name = "AddNewRepairButton"
        Me.AddNewRepairButton.Size = New System.Drawing.Size(92, 23)
        Me.AddNewRepairButton.TabIndex = 2
        Me.AddNewRepairButton.Text = "Add New Repair"
        Me.AddNewRepairButton.UseVisualStyleBackColor = False
        '
        'CDCheckBox
        '
        Me.CDCheckBox.Amc = 34
        Me.CDCheckBox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.CDCheckBox.DmsDataControl = Nothing
        Me.CDCheckBox.enabled = True
        Me.CDCheckBox.FlatStyle = "Flat"
        Me.CDCheckBox.Location = New System.Drawing.Point(227, 203)
        Me.CDCheckBox.Name = "CDCheckBox"
        Me.CDCheckBox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDCheckBox.Properties.Appearance.Options.UseFont = True
        Me.CDCheckBox.Properties.Caption = "Related Damage"
        Me.CDCheckBox.RecordName = "FordWarrData"
        Me.CDCheckBox.Size = New System.Drawing.Size(133, 19)
        Me.CDCheckBox.Svmc = 0
        Me.CDCheckBox.TabIndex = 20
        Me.CDCheckBox.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.CDCheckBox.TextImageRelation = Nothing
        Me.CDCheckBox.UseVisualStyleBackColor = True
        Me.CDCheckBox.Vmc = 0
        '
        'MRCheckBox
        '
        Me.MRCheckBox.Amc = 33
        Me.MRCheckBox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.MRCheckBox.DmsDataControl = Nothing
        Me.MRCheckBox.enabled = True
        Me.MRCheckBox.FlatStyle = "Flat"
        Me.MRCheckBox.Location = New System.Drawing.Point(569, 236)
        Me.MRCheckBox.Name = "MRCheckBox"
        Me.MRCheckBox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MRCheckBox.Properties.Appearance.Options.UseFont = True
        Me.MRCheckBox.Properties.Caption = "Manual Review"
        Me.MRCheckBox.RecordName = "FordWarrData"
        Me.MRCheckBox.Size = New System.Drawing.Size(101, 19)
        Me.MRCheckBox.Svmc = 0
        Me.MRCheckBox.TabIndex = 26
        Me.MRCheckBox.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.MRCheckBox.TextImageRelation = Nothing
        Me.MRCheckBox.UseVisualStyleBackColor = True
        Me.MRCheckBox.Vmc = 0
        '
        'CCCLabel
        '
        Me.CCCLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CCCLabel.ImageAlign = Nothing
        Me.CCCLabel.Location = New System.Drawing.Point(359, 166)
        Me.CCCLabel.Name = "CCCLabel"
        Me.CCCLabel.Size = New System.Drawing.Size(117, 13)
        Me.CCCLabel.TabIndex = 36
        Me.CCCLabel.Text = "Customer Concern Code"
        Me.CCCLabel.TextAlign = Nothing
        '
        'ApprovalCodeTextBox1
        '
        Me.ApprovalCodeTextBox1.Amc = 6
        Me.ApprovalCodeTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApprovalCodeTextBox1.Appearance.Options.UseFont = True
        Me.ApprovalCodeTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ApprovalCodeTextBox1.DmsDataControl = Nothing
        Me.ApprovalCodeTextBox1.IsModified = False
        Me.ApprovalCodeTextBox1.IsSage = False
        Me.ApprovalCodeTextBox1.Location = New System.Drawing.Point(127, 231)
        Me.ApprovalCodeTextBox1.MultiLine = False
        Me.ApprovalCodeTextBox1.MultiLineSeperator = "ü"
        Me.ApprovalCodeTextBox1.Name = "ApprovalCodeTextBox1"
        Me.ApprovalCodeTextBox1.Password = False
        Me.ApprovalCodeTextBox1.RecordName = "FordWarrData"
        Me.ApprovalCodeTextBox1.SelectionStart = 0
        Me.ApprovalCodeTextBox1.Size = New System.Drawing.Size(80, 24)
        Me.ApprovalCodeTextBox1.Svmc = 0
        Me.ApprovalCodeTextBox1.TabIndex = 21
        Me.ApprovalCodeTextBox1.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.ApprovalCodeTextBox1.Vmc = 2
        '
        'ApprovalCodeLabel
        '
        Me.ApprovalCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ApprovalCodeLabel.ImageAlign = Nothing
        Me.ApprovalCodeLabel.Location = New System.Drawing.Point(8, 231)
        Me.ApprovalCodeLabel.Name = "ApprovalCodeLabel"
        Me.ApprovalCodeLabel.Size = New System.Drawing.Size(84, 13)
        Me.ApprovalCodeLabel.TabIndex = 28
        Me.ApprovalCodeLabel.Text = "Approval Code(s)"
        Me.ApprovalCodeLabel.TextAlign = Nothing
        '
        'RepairNoLabel
        '
        Me.RepairNoLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepairNoLabel.ImageAlign = Nothing
        Me.RepairNoLabel.Location = New System.Drawing.Point(8, 12)
        Me.RepairNoLabel.Name = "RepairNoLabel"
        Me.RepairNoLabel.Size = New System.Drawing.Size(51, 13)
        Me.RepairNoLabel.TabIndex = 26
        Me.RepairNoLabel.Text = "Repair No."
        Me.RepairNoLabel.TextAlign = Nothing
        '
        'SaveFordClaimBtn
        '
        Me.SaveFordClaimBtn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveFordClaimBtn.Appearance.Options.UseFont = True
        Me.SaveFordClaimBtn.DefaultButton = True
        Me.SaveFordClaimBtn.Enabled = False
        Me.SaveFordClaimBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveFordClaimBtn.Location = New System.Drawing.Point(698, 409)
        Me.SaveFordClaimBtn.Name = "SaveFordClaimBtn"
        Me.SaveFordClaimBtn.Size = New System.Drawing.Size(34, 23)
        Me.SaveFordClaimBtn.TabIndex = 35
        Me.SaveFordClaimBtn.Text = "Update Claim Details"
        Me.SaveFordClaimBtn.UseVisualStyleBackColor = False
        Me.SaveFordClaimBtn.Visible = False
        '
        'StatusTextBox
        '
        Me.StatusTextBox.Amc = 5
        Me.StatusTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusTextBox.Appearance.Options.UseFont = True
        Me.StatusTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.StatusTextBox.DmsDataControl = Nothing
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.IsModified = False
        Me.StatusTextBox.IsSage = False
        Me.StatusTextBox.Location = New System.Drawing.Point(492, 12)
        Me.StatusTextBox.MultiLine = False
        Me.StatusTextBox.MultiLineSeperator = "ü"
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Password = False
        Me.StatusTextBox.RecordName = "FordWarrData"
        Me.StatusTextBox.SelectionStart = 0
        Me.StatusTextBox.Size = New System.Drawing.Size(180, 24)
        Me.StatusTextBox.Svmc = 0
        Me.StatusTextBox.TabIndex = 3
        Me.StatusTextBox.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.StatusTextBox.Vmc = 0
        '
        'StatusLabel
        '
        Me.StatusLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StatusLabel.ImageAlign = Nothing
        Me.StatusLabel.Location = New System.Drawing.Point(434, 16)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(31, 13)
        Me.StatusLabel.TabIndex = 17
        Me.StatusLabel.Text = "Status"
        Me.StatusLabel.TextAlign = Nothing
        '
        'ServiceAdvisorLabel
        '
        Me.ServiceAdvisorLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ServiceAdvisorLabel.ImageAlign = Nothing
        Me.ServiceAdvisorLabel.Location = New System.Drawing.Point(534, 42)
        Me.ServiceAdvisorLabel.Name = "ServiceAdvisorLabel"
        Me.ServiceAdvisorLabel.Size = New System.Drawing.Size(36, 13)
        Me.ServiceAdvisorLabel.TabIndex = 16
        Me.ServiceAdvisorLabel.Text = "Advisor"
        Me.ServiceAdvisorLabel.TextAlign = Nothing
        '
        'ServiceAdvisorLookup
        '
        Me.ServiceAdvisorLookup.AllowCreate = False
        Me.ServiceAdvisorLookup.Amc = 4
        Me.ServiceAdvisorLookup.DefaultValue = ""
        Me.ServiceAdvisorLookup.Description = Nothing
        Me.ServiceAdvisorLookup.DmsDataControl = Nothing
        Me.ServiceAdvisorLookup.DmsRecordName = "FordWarrData"
        Me.ServiceAdvisorLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServiceAdvisorLookup.IsCompany = False
        Me.ServiceAdvisorLookup.Location = New System.Drawing.Point(592, 42)
        Me.ServiceAdvisorLookup.LookupAmc = "2"
        Me.ServiceAdvisorLookup.LookupFileName = "PARAMETERS"
        Me.ServiceAdvisorLookup.LookupItemName = "FORD.OWS.PARAMETERS"
        Me.ServiceAdvisorLookup.Name = "ServiceAdvisorLookup"
        Me.ServiceAdvisorLookup.Size = New System.Drawing.Size(80, 25)
        Me.ServiceAdvisorLookup.Svmc = 0
        Me.ServiceAdvisorLookup.TabIndex = 7
        Me.ServiceAdvisorLookup.Value = Nothing
        Me.ServiceAdvisorLookup.Vmc = 0
        '
        'UnitsLookup
        '
        Me.UnitsLookup.AllowCreate = False
        Me.UnitsLookup.Amc = 8
        Me.UnitsLookup.DefaultValue = ""
        Me.UnitsLookup.Description = Nothing
        Me.UnitsLookup.DmsDataControl = Nothing
        Me.UnitsLookup.DmsRecordName = "FordWarrData"
        Me.UnitsLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsLookup.IsCompany = False
        Me.UnitsLookup.Location = New System.Drawing.Point(606, 103)
        Me.UnitsLookup.LookupAmc = "4"
        Me.UnitsLookup.LookupFileName = "PARAMETERS"
        Me.UnitsLookup.LookupItemName = "FORD.PARAMETERS"
        Me.UnitsLookup.Name = "UnitsLookup"
        Me.UnitsLookup.Size = New System.Drawing.Size(66, 23)
        Me.UnitsLookup.Svmc = 0
        Me.UnitsLookup.TabIndex = 14
        Me.UnitsLookup.Value = Nothing
        Me.UnitsLookup.Vmc = 0
        '
        'UnitsLabel
        '
        Me.UnitsLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnitsLabel.ImageAlign = Nothing
        Me.UnitsLabel.Location = New System.Drawing.Point(572, 103)
        Me.UnitsLabel.Name = "UnitsLabel"
        Me.UnitsLabel.Size = New System.Drawing.Size(24, 13)
        Me.UnitsLabel.TabIndex = 20
        Me.UnitsLabel.Text = "Units"
        Me.UnitsLabel.TextAlign = Nothing
        '
        'InMileageTextBox
        '
        Me.InMileageTextBox.Amc = 7
        Me.InMileageTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InMileageTextBox.Appearance.Options.UseFont = True
        Me.InMileageTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.InMileageTextBox.DmsDataControl = Nothing
        Me.InMileageTextBox.IsModified = False
        Me.InMileageTextBox.IsSage = False
        Me.InMileageTextBox.Location = New System.Drawing.Point(385, 103)
        Me.InMileageTextBox.MultiLine = False
        Me.InMileageTextBox.MultiLineSeperator = "ü"
        Me.InMileageTextBox.Name = "InMileageTextBox"
        Me.InMileageTextBox.Password = False
        Me.InMileageTextBox.RecordName = "FordWarrData"
        Me.InMileageTextBox.SelectionStart = 0
        Me.InMileageTextBox.Size = New System.Drawing.Size(50, 24)
        Me.InMileageTextBox.Svmc = 0
        Me.InMileageTextBox.TabIndex = 12
        Me.InMileageTextBox.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.InMileageTextBox.Vmc = 1
        '
        'InMileageLabel
        '
        Me.InMileageLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InMileageLabel.ImageAlign = Nothing
        Me.InMileageLabel.Location = New System.Drawing.Point(323, 103)
        Me.InMileageLabel.Name = "InMileageLabel"
        Me.InMileageLabel.Size = New System.Drawing.Size(56, 13)
        Me.InMileageLabel.TabIndex = 19
        Me.InMileageLabel.Text = "Mileage - In"
        Me.InMileageLabel.TextAlign = Nothing
        '
        'DealerLabel
        '
        Me.DealerLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DealerLabel.ImageAlign = Nothing
        Me.DealerLabel.Location = New System.Drawing.Point(361, 42)
        Me.DealerLabel.Name = "DealerLabel"
        Me.DealerLabel.Size = New System.Drawing.Size(31, 13)
        Me.DealerLabel.TabIndex = 14
        Me.DealerLabel.Text = "Dealer"
        Me.DealerLabel.TextAlign = Nothing
        '
        'DealerLookup
        '
        Me.DealerLookup.AllowCreate = False
        Me.DealerLookup.Amc = 2
        Me.DealerLookup.DefaultValue = ""
        Me.DealerLookup.Description = Nothing
        Me.DealerLookup.DmsDataControl = Nothing
        Me.DealerLookup.DmsRecordName = "FordWarrData"
        Me.DealerLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DealerLookup.IsCompany = False
        Me.DealerLookup.Location = New System.Drawing.Point(404, 42)
        Me.DealerLookup.LookupAmc = "2"
        Me.DealerLookup.LookupFileName = "PARAMETERS"
        Me.DealerLookup.LookupItemName = "FORD.PARAMETERS"
        Me.DealerLookup.Name = "DealerLookup"
        Me.DealerLookup.Size = New System.Drawing.Size(116, 23)
        Me.DealerLookup.Svmc = 0
        Me.DealerLookup.TabIndex = 5
        Me.DealerLookup.Value = Nothing
        Me.DealerLookup.Vmc = 0
        '
        'RepairTypeLookup
        '
        Me.RepairTypeLookup.AllowCreate = False
        Me.RepairTypeLookup.Amc = 1
        Me.RepairTypeLookup.DefaultValue = ""
        Me.RepairTypeLookup.Description = Nothing
        Me.RepairTypeLookup.DmsDataControl = Nothing
        Me.RepairTypeLookup.DmsRecordName = "FordWarrData"
        Me.RepairTypeLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepairTypeLookup.IsCompany = False
        Me.RepairTypeLookup.Location = New System.Drawing.Point(128, 42)
        Me.RepairTypeLookup.LookupAmc = "1"
        Me.RepairTypeLookup.LookupFileName = "PARAMETERS"
        Me.RepairTypeLookup.LookupItemName = "FORD.OWS.PARAMETERS"
        Me.RepairTypeLookup.Name = "RepairTypeLookup"
        Me.RepairTypeLookup.Size = New System.Drawing.Size(207, 25)
        Me.RepairTypeLookup.Svmc = 0
        Me.RepairTypeLookup.TabIndex = 4
        Me.RepairTypeLookup.Value = Nothing
        Me.RepairTypeLookup.Vmc = 0
        '
        'RepairTypeLabel
        '
        Me.RepairTypeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepairTypeLabel.ImageAlign = Nothing
        Me.RepairTypeLabel.Location = New System.Drawing.Point(8, 42)
        Me.RepairTypeLabel.Name = "RepairTypeLabel"
        Me.RepairTypeLabel.Size = New System.Drawing.Size(52, 13)
        Me.RepairTypeLabel.TabIndex = 13
        Me.RepairTypeLabel.Text = "Claim Type"
        Me.RepairTypeLabel.TextAlign = Nothing
        '
        'VehicleTextBox
        '
        Me.VehicleTextBox.Amc = 5
        Me.VehicleTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VehicleTextBox.Appearance.Options.UseFont = True
        Me.VehicleTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.VehicleTextBox.DmsDataControl = Nothing
        Me.VehicleTextBox.Enabled = False
        Me.VehicleTextBox.IsModified = False
        Me.VehicleTextBox.IsSage = False
        Me.VehicleTextBox.Location = New System.Drawing.Point(128, 73)
        Me.VehicleTextBox.MultiLine = False
        Me.VehicleTextBox.MultiLineSeperator = "ü"
        Me.VehicleTextBox.Name = "VehicleTextBox"
        Me.VehicleTextBox.Password = False
        Me.VehicleTextBox.RecordName = "WarrClaim"
        Me.VehicleTextBox.SelectionStart = 0
        Me.VehicleTextBox.Size = New System.Drawing.Size(358, 24)
        Me.VehicleTextBox.Svmc = 0
        Me.VehicleTextBox.TabIndex = 8
        Me.VehicleTextBox.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.VehicleTextBox.Vmc = 0
        '
        'ChassisTextBox
        '
        Me.ChassisTextBox.Amc = 4
        Me.ChassisTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChassisTextBox.Appearance.Options.UseFont = True
        Me.ChassisTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ChassisTextBox.DmsDataControl = Nothing
        Me.ChassisTextBox.Enabled = False
        Me.ChassisTextBox.IsModified = False
        Me.ChassisTextBox.IsSage = False
        Me.ChassisTextBox.Location = New System.Drawing.Point(128, 103)
        Me.ChassisTextBox.MultiLine = False
        Me.ChassisTextBox.MultiLineSeperator = "ü"
        Me.ChassisTextBox.Name = "ChassisTextBox"
        Me.ChassisTextBox.Password = False
        Me.ChassisTextBox.RecordName = "WarrClaim"
        Me.ChassisTextBox.SelectionStart = 0
        Me.ChassisTextBox.Size = New System.Drawing.Size(177, 24)
        Me.ChassisTextBox.Svmc = 0
        Me.ChassisTextBox.TabIndex = 11
        Me.ChassisTextBox.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.ChassisTextBox.Vmc = 0
        '
        'RegNoTextBox
        '
        Me.RegNoTextBox.Amc = 3
        Me.RegNoTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegNoTextBox.Appearance.Options.UseFont = True
        Me.RegNoTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.RegNoTextBox.DmsDataControl = Nothing
        Me.RegNoTextBox.Enabled = False
        Me.RegNoTextBox.IsModified = False
        Me.RegNoTextBox.IsSage = False
        Me.RegNoTextBox.Location = New System.Drawing.Point(592, 73)
        Me.RegNoTextBox.MultiLine = False
        Me.RegNoTextBox.MultiLineSeperator = "ü"
        Me.RegNoTextBox.Name = "RegNoTextBox"
        Me.RegNoTextBox.Password = False
        Me.RegNoTextBox.RecordName = "WarrClaim"
        Me.RegNoTextBox.SelectionStart = 0
        Me.RegNoTextBox.Size = New System.Drawing.Size(80, 24)
        Me.RegNoTextBox.Svmc = 0
        Me.RegNoTextBox.TabIndex = 10
        Me.RegNoTextBox.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.RegNoTextBox.Vmc = 0
        '
        'tabOther
        '
        Me.tabOther.Controls.Add(Me.ServicePartDistanceTextBox)
        Me.tabOther.Controls.Add(Me.ServicePartDistanceLabel)
        Me.tabOther.Controls.Add(Me.ServicePartDateTextBox)
        Me.tabOther.Controls.Add(Me.ServicePartDateLabel)
        Me.tabOther.Controls.Add(Me.RefInvoiceNoTextBox)
        Me.tabOther.Controls.Add(Me.RefInvoiceNoLabel)
        Me.tabOther.Controls.Add(Me.DmsTextBox54)
        Me.tabOther.Controls.Add(Me.DmsLabel27)
        Me.tabOther.Controls.Add(Me.FleetCompanyTextBox)
        Me.tabOther.Controls.Add(Me.FleetCompanyLabel)
        Me.tabOther.Controls.Add(Me.DmsTextBox59)
        Me.tabOther.Controls.Add(Me.DmsLabel34)
        Me.tabOther.Controls.Add(Me.DmsLabel33)
        Me.tabOther.Controls.Add(Me.DmsTextBox58)
        Me.tabOther.Controls.Add(Me.DmsLabel32)
        Me.tabOther.Controls.Add(Me.DmsTextBox57)
        Me.tabOther.Controls.Add(Me.DmsLabel31)
        Me.tabOther.Controls.Add(Me.DmsLabel30)
        Me.tabOther.Controls.Add(Me.DmsTextBox56)
        Me.tabOther.Controls.Add(Me.DmsLabel29)
        Me.tabOther.Controls.Add(Me.DmsTextBox55)
        Me.tabOther.Controls.Add(Me.DmsLabel28)
        Me.tabOther.Name = "tabOther"
        Me.tabOther.Size = New System.Drawing.Size(754, 445)
        Me.tabOther.Text = "Other Details"
        '
        'ServicePartDistanceTextBox
        '
        Me.ServicePartDistanceTextBox.Amc = 28
        Me.ServicePartDistanceTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServicePartDistanceTextBox.Appearance.Options.UseFont = True
        Me.ServicePartDistanceTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ServicePartDistanceTextBox.DmsDataControl = Nothing
        Me.ServicePartDistanceTextBox.IsModified = False
        Me.ServicePartDistanceTextBox.IsSage = False
        Me.ServicePartDistanceTextBox.Location = New System.Drawing.Point(553, 183)
        Me.ServicePartDistanceTextBox.MultiLine = False
        Me.ServicePartDistanceTextBox.MultiLineSeperator = "ü"
        Me.ServicePartDistanceTextBox.Name = "ServicePartDistanceTextBox"
        Me.ServicePartDistanceTextBox.Password = False
        Me.ServicePartDistanceTextBox.RecordName = "FordWarrData"
        Me.ServicePartDistanceTextBox.SelectionStart = 0
        Me.ServicePartDistanceTextBox.Size = New System.Drawing.Size(43, 24)
        Me.ServicePartDistanceTextBox.Svmc = 0
        Me.ServicePartDistanceTextBox.TabIndex = 10
        Me.ServicePartDistanceTextBox.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.ServicePartDistanceTextBox.Vmc = 3
        '
        'ServicePartDistanceLabel
        '
        Me.ServicePartDistanceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ServicePartDistanceLabel.ImageAlign = Nothing
        Me.ServicePartDistanceLabel.Location = New System.Drawing.Point(438, 183)
        Me.ServicePartDistanceLabel.Name = "ServicePartDistanceLabel"
        Me.ServicePartDistanceLabel.Size = New System.Drawing.Size(102, 13)
        Me.ServicePartDistanceLabel.TabIndex = 97
        Me.ServicePartDistanceLabel.Text = "Service Part Distance"
        Me.ServicePartDistanceLabel.TextAlign = Nothing
        '
        'ServicePartDateTextBox
        '
        Me.ServicePartDateTextBox.Amc = 28
        Me.ServicePartDateTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServicePartDateTextBox.Appearance.Options.UseFont = True
        Me.ServicePartDateTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ServicePartDateTextBox.DmsDataControl = Nothing
        Me.ServicePartDateTextBox.IsModified = False
        Me.ServicePartDateTextBox.IsSage = False
        Me.ServicePartDateTextBox.Location = New System.Drawing.Point(332, 183)
        Me.ServicePartDateTextBox.MultiLine = False
        Me.ServicePartDateTextBox.MultiLineSeperator = "ü"
        Me.ServicePartDateTextBox.Name = "ServicePartDateTextBox"
        Me.ServicePartDateTextBox.Password = False
        Me.ServicePartDateTextBox.RecordName = "FordWarrData"
        Me.ServicePartDateTextBox.SelectionStart = 0
        Me.ServicePartDateTextBox.Size = New System.Drawing.Size(87, 24)
        Me.ServicePartDateTextBox.Svmc = 0
        Me.ServicePartDateTextBox.TabIndex = 9
        Me.ServicePartDateTextBox.Type = DorleVo.DmsTextBox.DataType.TypeDate
        Me.ServicePartDateTextBox.Vmc = 2
        '
        'ServicePartDateLabel
        '
        Me.ServicePartDateLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ServicePartDateLabel.ImageAlign = Nothing
        Me.ServicePartDateLabel.Location = New System.Drawing.Point(236, 183)
        Me.ServicePartDateLabel.Name = "ServicePartDateLabel"
        Me.ServicePartDateLabel.Size = New System.Drawing.Size(84, 13)
        Me.ServicePartDateLabel.TabIndex = 95
        Me.ServicePartDateLabel.Text = "Service Part Date"
        Me.ServicePartDateLabel.TextAlign = Nothing
        '
        'RefInvoiceNoTextBox
        '
        Me.RefInvoiceNoTextBox.Amc = 28
        Me.RefInvoiceNoTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefInvoiceNoTextBox.Appearance.Options.UseFont = True
        Me.RefInvoiceNoTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.RefInvoiceNoTextBox.DmsDataControl = Nothing
        Me.RefInvoiceNoTextBox.IsModified = False
        Me.RefInvoiceNoTextBox.IsSage = False
        Me.RefInvoiceNoTextBox.Location = New System.Drawing.Point(129, 183)
        Me.RefInvoiceNoTextBox.MultiLine = False
        Me.RefInvoiceNoTextBox.MultiLineSeperator = "ü"
        Me.RefInvoiceNoTextBox.Name = "RefInvoiceNoTextBox"
        Me.RefInvoiceNoTextBox.Password = False
        Me.RefInvoiceNoTextBox.RecordName = "FordWarrData"
        Me.RefInvoiceNoTextBox.SelectionStart = 0
        Me.RefInvoiceNoTextBox.Size = New System.Drawing.Size(80, 24)
        Me.RefInvoiceNoTextBox.Svmc = 0
        Me.RefInvoiceNoTextBox.TabIndex = 8
        Me.RefInvoiceNoTextBox.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.RefInvoiceNoTextBox.Vmc = 1
        '
        'RefInvoiceNoLabel
        '
        Me.RefInvoiceNoLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RefInvoiceNoLabel.ImageAlign = Nothing
        Me.RefInvoiceNoLabel.Location = New System.Drawing.Point(15, 183)
        Me.RefInvoiceNoLabel.Name = "RefInvoiceNoLabel"
        Me.RefInvoiceNoLabel.Size = New System.Drawing.Size(75, 13)
        Me.RefInvoiceNoLabel.TabIndex = 93
        Me.RefInvoiceNoLabel.Text = "Ref Invoice No."
        Me.RefInvoiceNoLabel.TextAlign = Nothing
        '
        'DmsTextBox54
        '
        Me.DmsTextBox54.Amc = 22
        Me.DmsTextBox54.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox54.Appearance.Options.UseFont = True
        Me.DmsTextBox54.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox54.DmsDataControl = Nothing
        Me.DmsTextBox54.IsModified = False
        Me.DmsTextBox54.IsSage = False
        Me.DmsTextBox54.Location = New System.Drawing.Point(453, 140)
        Me.DmsTextBox54.MultiLine = False
        Me.DmsTextBox54.MultiLineSeperator = "ü"
        Me.DmsTextBox54.Name = "DmsTextBox54"
        Me.DmsTextBox54.Password = False
        Me.DmsTextBox54.RecordName = "FordWarrData"
        Me.DmsTextBox54.SelectionStart = 0
        Me.DmsTextBox54.Size = New System.Drawing.Size(175, 24)
        Me.DmsTextBox54.Svmc = 0
        Me.DmsTextBox54.TabIndex = 7
        Me.DmsTextBox54.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.DmsTextBox54.Vmc = 5
        '
        'DmsLabel27
        '
        Me.DmsLabel27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel27.ImageAlign = Nothing
        Me.DmsLabel27.Location = New System.Drawing.Point(332, 140)
        Me.DmsLabel27.Name = "DmsLabel27"
        Me.DmsLabel27.Size = New System.Drawing.Size(102, 13)
        Me.DmsLabel27.TabIndex = 91
        Me.DmsLabel27.Text = "Fleet Purchase Order"
        Me.DmsLabel27.TextAlign = Nothing
        '
        'FleetCompanyTextBox
        '
        Me.FleetCompanyTextBox.Amc = 22
        Me.FleetCompanyTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FleetCompanyTextBox.Appearance.Options.UseFont = True
        Me.FleetCompanyTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FleetCompanyTextBox.DmsDataControl = Nothing
        Me.FleetCompanyTextBox.IsModified = False
        Me.FleetCompanyTextBox.IsSage = False
        Me.FleetCompanyTextBox.Location = New System.Drawing.Point(129, 140)
        Me.FleetCompanyTextBox.MultiLine = False
        Me.FleetCompanyTextBox.MultiLineSeperator = "ü"
        Me.FleetCompanyTextBox.Name = "FleetCompanyTextBox"
        Me.FleetCompanyTextBox.Password = False
        Me.FleetCompanyTextBox.RecordName = "FordWarrData"
        Me.FleetCompanyTextBox.SelectionStart = 0
        Me.FleetCompanyTextBox.Size = New System.Drawing.Size(175, 24)
        Me.FleetCompanyTextBox.Svmc = 0
        Me.FleetCompanyTextBox.TabIndex = 6
        Me.FleetCompanyTextBox.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.FleetCompanyTextBox.Vmc = 4
        '
        'FleetCompanyLabel
        '
        Me.FleetCompanyLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FleetCompanyLabel.ImageAlign = Nothing
        Me.FleetCompanyLabel.Location = New System.Drawing.Point(15, 140)
        Me.FleetCompanyLabel.Name = "FleetCompanyLabel"
        Me.FleetCompanyLabel.Size = New System.Drawing.Size(96, 13)
        Me.FleetCompanyLabel.TabIndex = 84
        Me.FleetCompanyLabel.Text = "Fleet Account Name"
        Me.FleetCompanyLabel.TextAlign = Nothing
        '
        'DmsTextBox59
        '
        Me.DmsTextBox59.Amc = 153
        Me.DmsTextBox59.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox59.Appearance.Options.UseFont = True
        Me.DmsTextBox59.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox59.DmsDataControl = Nothing
        Me.DmsTextBox59.IsModified = False
        Me.DmsTextBox59.IsSage = False
        Me.DmsTextBox59.Location = New System.Drawing.Point(634, 90)
        Me.DmsTextBox59.MultiLine = False
        Me.DmsTextBox59.MultiLineSeperator = "ü"
        Me.DmsTextBox59.Name = "DmsTextBox59"
        Me.DmsTextBox59.Password = False
        Me.DmsTextBox59.RecordName = "FordWarrData"
        Me.DmsTextBox59.SelectionStart = 0
        Me.DmsTextBox59.Size = New System.Drawing.Size(84, 24)
        Me.DmsTextBox59.Svmc = 0
        Me.DmsTextBox59.TabIndex = 5
        Me.DmsTextBox59.Type = DorleVo.DmsTextBox.DataType.TypeDate
        Me.DmsTextBox59.Vmc = 3
        '
        'DmsLabel34
        '
        Me.DmsLabel34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel34.ImageAlign = Nothing
        Me.DmsLabel34.Location = New System.Drawing.Point(482, 90)
        Me.DmsLabel34.Name = "DmsLabel34"
        Me.DmsLabel34.Size = New System.Drawing.Size(146, 13)
        Me.DmsLabel34.TabIndex = 82
        Me.DmsLabel34.Text = "Carrier Delivery Document No."
        Me.DmsLabel34.TextAlign = Nothing
        '
        'DmsLabel33
        '
        Me.DmsLabel33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel33.ImageAlign = Nothing
        Me.DmsLabel33.Location = New System.Drawing.Point(15, 16)
        Me.DmsLabel33.Name = "DmsLabel33"
        Me.DmsLabel33.Size = New System.Drawing.Size(24, 13)
        Me.DmsLabel33.TabIndex = 81
        Me.DmsLabel33.Text = "Split:"
        Me.DmsLabel33.TextAlign = Nothing
        '
        'DmsTextBox58
        '
        Me.DmsTextBox58.Amc = 153
        Me.DmsTextBox58.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox58.Appearance.Options.UseFont = True
        Me.DmsTextBox58.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox58.DmsDataControl = Nothing
        Me.DmsTextBox58.IsModified = False
        Me.DmsTextBox58.IsSage = False
        Me.DmsTextBox58.Location = New System.Drawing.Point(385, 90)
        Me.DmsTextBox58.MultiLine = False
        Me.DmsTextBox58.MultiLineSeperator = "ü"
        Me.DmsTextBox58.Name = "DmsTextBox58"
        Me.DmsTextBox58.Password = False
        Me.DmsTextBox58.RecordName = "FordWarrData"
        Me.DmsTextBox58.SelectionStart = 0
        Me.DmsTextBox58.Size = New System.Drawing.Size(84, 24)
        Me.DmsTextBox58.Svmc = 0
        Me.DmsTextBox58.TabIndex = 4
        Me.DmsTextBox58.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.DmsTextBox58.Vmc = 2
        '
        'DmsLabel32
        '
        Me.DmsLabel32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel32.ImageAlign = Nothing
        Me.DmsLabel32.Location = New System.Drawing.Point(227, 90)
        Me.DmsLabel32.Name = "DmsLabel32"
        Me.DmsLabel32.Size = New System.Drawing.Size(146, 13)
        Me.DmsLabel32.TabIndex = 79
        Me.DmsLabel32.Text = "Carrier Delivery Document No."
        Me.DmsLabel32.TextAlign = Nothing
        '
        'DmsTextBox57
        '
        Me.DmsTextBox57.Amc = 153
        Me.DmsTextBox57.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox57.Appearance.Options.UseFont = True
        Me.DmsTextBox57.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox57.DmsDataControl = Nothing
        Me.DmsTextBox57.IsModified = False
        Me.DmsTextBox57.IsSage = False
        Me.DmsTextBox57.Location = New System.Drawing.Point(129, 90)
        Me.DmsTextBox57.MultiLine = False
        Me.DmsTextBox57.MultiLineSeperator = "ü"
        Me.DmsTextBox57.Name = "DmsTextBox57"
        Me.DmsTextBox57.Password = False
        Me.DmsTextBox57.RecordName = "FordWarrData"
        Me.DmsTextBox57.SelectionStart = 0
        Me.DmsTextBox57.Size = New System.Drawing.Size(73, 24)
        Me.DmsTextBox57.Svmc = 0
        Me.DmsTextBox57.TabIndex = 3
        Me.DmsTextBox57.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.DmsTextBox57.Vmc = 1
        '
        'DmsLabel31
        '
        Me.DmsLabel31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel31.ImageAlign = Nothing
        Me.DmsLabel31.Location = New System.Drawing.Point(15, 90)
        Me.DmsLabel31.Name = "DmsLabel31"
        Me.DmsLabel31.Size = New System.Drawing.Size(61, 13)
        Me.DmsLabel31.TabIndex = 77
        Me.DmsLabel31.Text = "Carrier Code"
        Me.DmsLabel31.TextAlign = Nothing
        '
        'DmsLabel30
        '
        Me.DmsLabel30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel30.ImageAlign = Nothing
        Me.DmsLabel30.Location = New System.Drawing.Point(15, 71)
        Me.DmsLabel30.Name = "DmsLabel30"
        Me.DmsLabel30.Size = New System.Drawing.Size(75, 13)
        Me.DmsLabel30.TabIndex = 76
        Me.DmsLabel30.Text = "Transportation:"
        Me.DmsLabel30.TextAlign = Nothing
        '
        'DmsTextBox56
        '
        Me.DmsTextBox56.Amc = 155
        Me.DmsTextBox56.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox56.Appearance.Options.UseFont = True
        Me.DmsTextBox56.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox56.DmsDataControl = Nothing
        Me.DmsTextBox56.IsModified = False
        Me.DmsTextBox56.IsSage = False
        Me.DmsTextBox56.Location = New System.Drawing.Point(332, 35)
        Me.DmsTextBox56.MultiLine = False
        Me.DmsTextBox56.MultiLineSeperator = "ü"
        Me.DmsTextBox56.Name = "DmsTextBox56"
        Me.DmsTextBox56.Password = False
        Me.DmsTextBox56.RecordName = "FordWarrData"
        Me.DmsTextBox56.SelectionStart = 0
        Me.DmsTextBox56.Size = New System.Drawing.Size(73, 24)
        Me.DmsTextBox56.Svmc = 0
        Me.DmsTextBox56.TabIndex = 2
        Me.DmsTextBox56.Type = DorleVo.DmsTextBox.DataType.TypeString
        Me.DmsTextBox56.Vmc = 2
        '
        'DmsLabel29
        '
        Me.DmsLabel29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel29.ImageAlign = Nothing
        Me.DmsLabel29.Location = New System.Drawing.Point(227, 35)
        Me.DmsLabel29.Name = "DmsLabel29"
        Me.DmsLabel29.Size = New System.Drawing.Size(93, 13)
    End Sub

End Class
