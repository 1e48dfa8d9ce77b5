Partial Public Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(56, 112)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Appraisal"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 34
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.FixedLength
        Me.DmsTextBox4.Vmc = 5
        Me.Label68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label68.ImageAlign = "Default"
        Me.Label68.Location = New System.Drawing.Point(8, 112)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(28, 13)
        Me.Label68.TabIndex = 33
        Me.Label68.Text = "Spare"
        Me.Label68.TextAlign = "Default"
        Me.DmsTextBox8.Amc = 78
        Me.DmsTextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(200, 48)
        Me.DmsTextBox8.MultiLine = True
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Appraisal"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(160, 88)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 32
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox8.Vmc = 0
        Me.Label60.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Appearance.Options.UseFont = True
        Me.Label60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label60.ImageAlign = "Default"
        Me.Label60.Location = New System.Drawing.Point(14, 24)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(140, 13)
        Me.Label60.TabIndex = 23
        Me.Label60.Text = "Tyres Tread Depth (mm):"
        Me.Label60.TextAlign = "Default"
        Me.dmsTxtOsr.Amc = 74
        Me.dmsTxtOsr.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtOsr.Appearance.Options.UseFont = True
        Me.dmsTxtOsr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtOsr.DmsDataControl = Nothing
        Me.dmsTxtOsr.Enabled = False
        Me.dmsTxtOsr.IsModified = False
        Me.dmsTxtOsr.IsSage = False
        Me.dmsTxtOsr.Location = New System.Drawing.Point(144, 80)
        Me.dmsTxtOsr.MultiLine = False
        Me.dmsTxtOsr.MultiLineSeperator = "ü"
        Me.dmsTxtOsr.Name = "dmsTxtOsr"
        Me.dmsTxtOsr.Password = False
        Me.dmsTxtOsr.RecordName = "Appraisal"
        Me.dmsTxtOsr.SelectionStart = 0
        Me.dmsTxtOsr.Size = New System.Drawing.Size(48, 24)
        Me.dmsTxtOsr.Svmc = 0
        Me.dmsTxtOsr.TabIndex = 31
        Me.dmsTxtOsr.Type = DorleVo.DmsTextBox.DataType.FixedLength
        Me.dmsTxtOsr.Vmc = 4
        Me.dmsTxtOsf.Amc = 74
        Me.dmsTxtOsf.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtOsf.Appearance.Options.UseFont = True
        Me.dmsTxtOsf.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtOsf.DmsDataControl = Nothing
        Me.dmsTxtOsf.Enabled = False
        Me.dmsTxtOsf.IsModified = False
        Me.dmsTxtOsf.IsSage = False
        Me.dmsTxtOsf.Location = New System.Drawing.Point(144, 48)
        Me.dmsTxtOsf.MultiLine = False
        Me.dmsTxtOsf.MultiLineSeperator = "ü"
        Me.dmsTxtOsf.Name = "dmsTxtOsf"
        Me.dmsTxtOsf.Password = False
        Me.dmsTxtOsf.RecordName = "Appraisal"
        Me.dmsTxtOsf.SelectionStart = 0
        Me.dmsTxtOsf.Size = New System.Drawing.Size(48, 24)
        Me.dmsTxtOsf.Svmc = 0
        Me.dmsTxtOsf.TabIndex = 29
        Me.dmsTxtOsf.Type = DorleVo.DmsTextBox.DataType.FixedLength
        Me.dmsTxtOsf.Vmc = 2
        Me.dmsTxtNsr.Amc = 74
        Me.dmsTxtNsr.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtNsr.Appearance.Options.UseFont = True
        Me.dmsTxtNsr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtNsr.DmsDataControl = Nothing
        Me.dmsTxtNsr.Enabled = False
        Me.dmsTxtNsr.IsModified = False
        Me.dmsTxtNsr.IsSage = False
        Me.dmsTxtNsr.Location = New System.Drawing.Point(56, 80)
        Me.dmsTxtNsr.MultiLine = False
        Me.dmsTxtNsr.MultiLineSeperator = "ü"
        Me.dmsTxtNsr.Name = "dmsTxtNsr"
        Me.dmsTxtNsr.Password = False
        Me.dmsTxtNsr.RecordName = "Appraisal"
        Me.dmsTxtNsr.SelectionStart = 0
        Me.dmsTxtNsr.Size = New System.Drawing.Size(48, 24)
        Me.dmsTxtNsr.Svmc = 0
        Me.dmsTxtNsr.TabIndex = 30
        Me.dmsTxtNsr.Type = DorleVo.DmsTextBox.DataType.FixedLength
        Me.dmsTxtNsr.Vmc = 3
        Me.dmsTxtNsf.Amc = 74
        Me.dmsTxtNsf.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtNsf.Appearance.Options.UseFont = True
        Me.dmsTxtNsf.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtNsf.DmsDataControl = Nothing
        Me.dmsTxtNsf.Enabled = False
        Me.dmsTxtNsf.IsModified = False
        Me.dmsTxtNsf.IsSage = False
        Me.dmsTxtNsf.Location = New System.Drawing.Point(56, 48)
        Me.dmsTxtNsf.MultiLine = False
        Me.dmsTxtNsf.MultiLineSeperator = "ü"
        Me.dmsTxtNsf.Name = "dmsTxtNsf"
        Me.dmsTxtNsf.Password = False
        Me.dmsTxtNsf.RecordName = "Appraisal"
        Me.dmsTxtNsf.SelectionStart = 0
        Me.dmsTxtNsf.Size = New System.Drawing.Size(48, 24)
        Me.dmsTxtNsf.Svmc = 0
        Me.dmsTxtNsf.TabIndex = 28
        Me.dmsTxtNsf.Type = DorleVo.DmsTextBox.DataType.FixedLength
        Me.dmsTxtNsf.Vmc = 1
        Me.Label64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label64.ImageAlign = "Default"
        Me.Label64.Location = New System.Drawing.Point(112, 80)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(21, 13)
        Me.Label64.TabIndex = 27
        Me.Label64.Text = "OSR"
        Me.Label64.TextAlign = "Default"
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label63.ImageAlign = "Default"
        Me.Label63.Location = New System.Drawing.Point(112, 48)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(20, 13)
        Me.Label63.TabIndex = 26
        Me.Label63.Text = "OSF"
        Me.Label63.TextAlign = "Default"
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label62.ImageAlign = "Default"
        Me.Label62.Location = New System.Drawing.Point(16, 80)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(20, 13)
        Me.Label62.TabIndex = 25
        Me.Label62.Text = "NSR"
        Me.Label62.TextAlign = "Default"
        Me.Label61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label61.ImageAlign = "Default"
        Me.Label61.Location = New System.Drawing.Point(16, 48)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(19, 13)
        Me.Label61.TabIndex = 24
        Me.Label61.Text = "NSF"
        Me.Label61.TextAlign = "Default"
        Me.Label65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label65.ImageAlign = "Default"
        Me.Label65.Location = New System.Drawing.Point(200, 32)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(50, 13)
        Me.Label65.TabIndex = 32
        Me.Label65.Text = "Comments"
        Me.Label65.TextAlign = "Default"
        Me.tabProvenance.Name = "tabProvenance"
        Me.tabProvenance.Size = New System.Drawing.Size(986, 564)
        Me.tabProvenance.Text = "Provenance"
        Me.GroupBox1.Controls.Add(Me.dmsLuAppraisalStaffName)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.dmsTxtAppraisalDate)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dmsTxtAppraisalRef)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(992, 56)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Details"
        Me.dmsLuAppraisalStaffName.AllowCreate = False
        Me.dmsLuAppraisalStaffName.Amc = 2
        Me.dmsLuAppraisalStaffName.DefaultValue = Nothing
        Me.dmsLuAppraisalStaffName.Description = Nothing
        Me.dmsLuAppraisalStaffName.DmsDataControl = Nothing
        Me.dmsLuAppraisalStaffName.DmsRecordName = "Appraisal"
        Me.dmsLuAppraisalStaffName.Enabled = False
        Me.dmsLuAppraisalStaffName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsLuAppraisalStaffName.IsCompany = False
        Me.dmsLuAppraisalStaffName.Location = New System.Drawing.Point(424, 24)
        Me.dmsLuAppraisalStaffName.LookupAmc = "1"
        Me.dmsLuAppraisalStaffName.LookupFileName = "PROFILE.TABLES"
        Me.dmsLuAppraisalStaffName.LookupItemName = "6"
        Me.dmsLuAppraisalStaffName.Name = "dmsLuAppraisalStaffName"
        Me.dmsLuAppraisalStaffName.Size = New System.Drawing.Size(253, 27)
        Me.dmsLuAppraisalStaffName.Svmc = 0
        Me.dmsLuAppraisalStaffName.TabIndex = 3
        Me.dmsLuAppraisalStaffName.TabStop = False
        Me.dmsLuAppraisalStaffName.Value = Nothing
        Me.dmsLuAppraisalStaffName.Vmc = 0
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = "Default"
        Me.Label3.Location = New System.Drawing.Point(344, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Compiled By"
        Me.Label3.TextAlign = "MiddleRight"
        Me.dmsTxtAppraisalDate.Amc = 1
        Me.dmsTxtAppraisalDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtAppraisalDate.Appearance.Options.UseFont = True
        Me.dmsTxtAppraisalDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtAppraisalDate.DmsDataControl = Nothing
        Me.dmsTxtAppraisalDate.Enabled = False
        Me.dmsTxtAppraisalDate.IsModified = False
        Me.dmsTxtAppraisalDate.IsSage = False
        Me.dmsTxtAppraisalDate.Location = New System.Drawing.Point(224, 24)
        Me.dmsTxtAppraisalDate.MultiLine = False
        Me.dmsTxtAppraisalDate.MultiLineSeperator = "ü"
        Me.dmsTxtAppraisalDate.Name = "dmsTxtAppraisalDate"
        Me.dmsTxtAppraisalDate.Password = False
        Me.dmsTxtAppraisalDate.RecordName = "Appraisal"
        Me.dmsTxtAppraisalDate.SelectionStart = 0
        Me.dmsTxtAppraisalDate.Size = New System.Drawing.Size(112, 24)
        Me.dmsTxtAppraisalDate.Svmc = 0
        Me.dmsTxtAppraisalDate.TabIndex = 2
        Me.dmsTxtAppraisalDate.Type = DorleVo.DmsTextBox.DataType.Date
        Me.dmsTxtAppraisalDate.Vmc = 0
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = "Default"
        Me.Label2.Location = New System.Drawing.Point(192, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Date"
        Me.Label2.TextAlign = "MiddleRight"
        Me.dmsTxtAppraisalRef.Amc = 32
        Me.dmsTxtAppraisalRef.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtAppraisalRef.Appearance.Options.UseFont = True
        Me.dmsTxtAppraisalRef.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtAppraisalRef.DmsDataControl = Nothing
        Me.dmsTxtAppraisalRef.Enabled = False
        Me.dmsTxtAppraisalRef.IsModified = False
        Me.dmsTxtAppraisalRef.IsSage = False
        Me.dmsTxtAppraisalRef.Location = New System.Drawing.Point(96, 24)
        Me.dmsTxtAppraisalRef.MultiLine = False
        Me.dmsTxtAppraisalRef.MultiLineSeperator = "ü"
        Me.dmsTxtAppraisalRef.Name = "dmsTxtAppraisalRef"
        Me.dmsTxtAppraisalRef.Password = False
        Me.dmsTxtAppraisalRef.RecordName = "Appraisal"
        Me.dmsTxtAppraisalRef.SelectionStart = 0
        Me.dmsTxtAppraisalRef.Size = New System.Drawing.Size(80, 27)
        Me.dmsTxtAppraisalRef.Svmc = 0
        Me.dmsTxtAppraisalRef.TabIndex = 1
        Me.dmsTxtAppraisalRef.TabStop = False
        Me.dmsTxtAppraisalRef.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtAppraisalRef.Vmc = 0
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = "Default"
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Appraisal Ref"
        Me.Label1.TextAlign = "MiddleRight"
        Me.btnProv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProv.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProv.Appearance.Options.UseFont = True
        Me.btnProv.DefaultButton = False
        Me.btnProv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProv.Location = New System.Drawing.Point(816, 671)
        Me.btnProv.Name = "btnProv"
        Me.btnProv.Size = New System.Drawing.Size(75, 23)
        Me.btnProv.TabIndex = 105
        Me.btnProv.Text = "Check"
        Me.btnProv.UseVisualStyleBackColor = False
        Me.btnProv.Visible = False
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(904, 671)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 24)
        Me.btnSave.TabIndex = 104
        Me.btnSave.Text = "Close"
        Me.btnSave.UseVisualStyleBackColor = False
        Me.DmsNewFileLibrary1.DefaultDescription = Nothing
        Me.DmsNewFileLibrary1.DescriptionWidth = 172
        Me.DmsNewFileLibrary1.DisplayFirstDocument = False
        Me.DmsNewFileLibrary1.FileContext = DorleVo.DmsNewFileLibrary.NavigatorFile.Document
        Me.DmsNewFileLibrary1.Location = New System.Drawing.Point(4, 14)
        Me.DmsNewFileLibrary1.Name = "DmsNewFileLibrary1"
        Me.DmsNewFileLibrary1.Size = New System.Drawing.Size(367, 164)
        Me.DmsNewFileLibrary1.TabIndex = 0
        Me.DmsNewFileLibrary1.TypeWidth = 60
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 730)
        Me.Controls.Add(Me.btnProv)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.tabAppraisal)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmViewReadOnlyAppraisal"
        Me.Text = "View Appraisal [Read Only}"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.tabAppraisal, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnProv, 0)
        CType(Me.tabAppraisal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAppraisal.ResumeLayout(False)
        Me.tpDets.ResumeLayout(False)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.pCustName.ResumeLayout(False)
        Me.pCustName.PerformLayout()
        Me.pCustEmail.ResumeLayout(False)
        Me.pCustEmail.PerformLayout()
        Me.pnlcust2.ResumeLayout(False)
        Me.pnlcust2.PerformLayout()
        Me.pnlcust3.ResumeLayout(False)
        Me.pnlcust3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbMainComments.ResumeLayout(False)
        Me.gbCondDates.ResumeLayout(False)
        Me.gbCondDates.PerformLayout()
        Me.gbServInfo.ResumeLayout(False)
        Me.gbServInfo.PerformLayout()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFin.ResumeLayout(False)
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.tpValuation.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.pnlVal.ResumeLayout(False)
        Me.pnlVal.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.tpVehData.ResumeLayout(False)
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.gbCarDim.ResumeLayout(False)
        Me.gbCarDim.PerformLayout()
        Me.gbMetrics.ResumeLayout(False)
        Me.gbMetrics.PerformLayout()
        Me.gbMass.ResumeLayout(False)
        Me.gbMass.PerformLayout()
        Me.gbVanDim.ResumeLayout(False)
        Me.gbVanDim.PerformLayout()
        Me.gbVehTech.ResumeLayout(False)
        Me.gbVehTech.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.gbIns.ResumeLayout(False)
        Me.gbIns.PerformLayout()
        Me.gbNcap.ResumeLayout(False)
        Me.gbNcap.PerformLayout()
        CType(Me.pbNcapOverall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbNcapSafety, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbNcapPed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbNcapChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbNcapAdult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPerf.ResumeLayout(False)
        Me.gbPerf.PerformLayout()
        Me.gbDate.ResumeLayout(False)
        Me.gbDate.PerformLayout()
        Me.gbScrap.ResumeLayout(False)
        Me.gbScrap.PerformLayout()
        Me.gbCode.ResumeLayout(False)
        Me.gbCode.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.gbEm.ResumeLayout(False)
        Me.gbEm.PerformLayout()
        Me.gbFuel.ResumeLayout(False)
        Me.gbFuel.PerformLayout()
        CType(Me.pbA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbA5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpCond.ResumeLayout(False)
        Me.tpCond.PerformLayout()
        CType(Me.pnlCarCondition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCarCondition.ResumeLayout(False)
        CType(Me.pbCar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpVehDetsCont.ResumeLayout(False)
        Me.gbAttachments.ResumeLayout(False)
        Me.gbOverallAssessment.ResumeLayout(False)
        Me.gbOverallAssessment.PerformLayout()
        Me.pnlCondInt.ResumeLayout(False)
        Me.pnlCondInt.PerformLayout()
        Me.pnlCondElec.ResumeLayout(False)
        Me.pnlCondElec.PerformLayout()
        Me.pnlCondSusp.ResumeLayout(False)
        Me.pnlCondSusp.PerformLayout()
        Me.pnlCondTyres.ResumeLayout(False)
        Me.pnlCondTyres.PerformLayout()
        Me.pnlCondBrk.ResumeLayout(False)
        Me.pnlCondBrk.PerformLayout()
        Me.pnlCondExh.ResumeLayout(False)
        Me.pnlCondExh.PerformLayout()
        Me.pnlCondTrans.ResumeLayout(False)
        Me.pnlCondTrans.PerformLayout()
        Me.pnlCondEng.ResumeLayout(False)
        Me.pnlCondEng.PerformLayout()
        Me.gbChecklist.ResumeLayout(False)
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbReadings.ResumeLayout(False)
        Me.gbReadings.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
