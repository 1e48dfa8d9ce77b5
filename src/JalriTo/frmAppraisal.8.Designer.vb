Partial Class frmAppraisal
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppraisal))
        dmsTxtOsf.Size = New System.Drawing.Size(48, 24)
        dmsTxtOsf.Svmc = 0
        dmsTxtOsf.TabIndex = 110
        dmsTxtOsf.Type = DorleVo.DmsTextBox.DataType.Numeric4
        dmsTxtOsf.Vmc = 2
        dmsTxtOsf.WordWrap = False
        dmsTxtNsr.AIPrompt = ""
        dmsTxtNsr.Amc = 74
        dmsTxtNsr.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dmsTxtNsr.Appearance.Options.UseFont = True
        dmsTxtNsr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        dmsTxtNsr.DmsDataControl = Nothing
        dmsTxtNsr.HintText = ""
        dmsTxtNsr.IsModified = False
        dmsTxtNsr.IsSage = False
        dmsTxtNsr.Location = New System.Drawing.Point(56, 80)
        dmsTxtNsr.MultiLine = False
        dmsTxtNsr.MultiLineSeperator = "ü"
        dmsTxtNsr.Name = "dmsTxtNsr"
        dmsTxtNsr.Padding = New System.Windows.Forms.Padding(1)
        dmsTxtNsr.Password = False
        dmsTxtNsr.ReadOnly = False
        dmsTxtNsr.RecordName = "Appraisal"
        dmsTxtNsr.ScrollBars = System.Windows.Forms.ScrollBars.None
        dmsTxtNsr.SelectionStart = CType(0, Object)
        dmsTxtNsr.Size = New System.Drawing.Size(48, 24)
        dmsTxtNsr.Svmc = 0
        dmsTxtNsr.TabIndex = 111
        dmsTxtNsr.Type = DorleVo.DmsTextBox.DataType.Numeric4
        dmsTxtNsr.Vmc = 3
        dmsTxtNsr.WordWrap = False
        dmsTxtNsf.AIPrompt = ""
        dmsTxtNsf.Amc = 74
        dmsTxtNsf.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dmsTxtNsf.Appearance.Options.UseFont = True
        dmsTxtNsf.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        dmsTxtNsf.DmsDataControl = Nothing
        dmsTxtNsf.HintText = ""
        dmsTxtNsf.IsModified = False
        dmsTxtNsf.IsSage = False
        dmsTxtNsf.Location = New System.Drawing.Point(56, 48)
        dmsTxtNsf.MultiLine = False
        dmsTxtNsf.MultiLineSeperator = "ü"
        dmsTxtNsf.Name = "dmsTxtNsf"
        dmsTxtNsf.Padding = New System.Windows.Forms.Padding(1)
        dmsTxtNsf.Password = False
        dmsTxtNsf.ReadOnly = False
        dmsTxtNsf.RecordName = "Appraisal"
        dmsTxtNsf.ScrollBars = System.Windows.Forms.ScrollBars.None
        dmsTxtNsf.SelectionStart = CType(0, Object)
        dmsTxtNsf.Size = New System.Drawing.Size(48, 24)
        dmsTxtNsf.Svmc = 0
        dmsTxtNsf.TabIndex = 109
        dmsTxtNsf.Type = DorleVo.DmsTextBox.DataType.Numeric4
        dmsTxtNsf.Vmc = 1
        dmsTxtNsf.WordWrap = False
        Label64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label64.ImageAlign = Nothing
        Label64.Location = New System.Drawing.Point(118, 86)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(21, 13)
        Label64.TabIndex = 27
        Label64.Text = "OSR"
        Label64.TextAlign = Nothing
        Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label63.ImageAlign = Nothing
        Label63.Location = New System.Drawing.Point(118, 54)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(20, 13)
        Label63.TabIndex = 26
        Label63.Text = "OSF"
        Label63.TextAlign = Nothing
        Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label62.ImageAlign = Nothing
        Label62.Location = New System.Drawing.Point(18, 86)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(20, 13)
        Label62.TabIndex = 25
        Label62.Text = "NSR"
        Label62.TextAlign = Nothing
        Label61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label61.ImageAlign = Nothing
        Label61.Location = New System.Drawing.Point(18, 54)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(19, 13)
        Label61.TabIndex = 24
        Label61.Text = "NSF"
        Label61.TextAlign = Nothing
        Label65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label65.ImageAlign = Nothing
        Label65.Location = New System.Drawing.Point(213, 32)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(50, 13)
        Label65.TabIndex = 32
        Label65.Text = "Comments"
        Label65.TextAlign = Nothing
        tabProvenance.Appearance.PageClient.BackColor = System.Drawing.Color.White
        tabProvenance.Appearance.PageClient.Options.UseBackColor = True
        tabProvenance.Name = "tabProvenance"
        tabProvenance.Size = New System.Drawing.Size(1328, 538)
        tabProvenance.Text = "Provenance"
        GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        GroupBox1.Appearance.Options.UseBackColor = True
        GroupBox1.Controls.Add(dmsLuAppraisalStaffName)
        GroupBox1.Controls.Add(Label3)
        GroupBox1.Controls.Add(dmsTxtAppraisalDate)
        GroupBox1.Controls.Add(Label2)
        GroupBox1.Controls.Add(dmsTxtAppraisalRef)
        GroupBox1.Controls.Add(Label1)
        GroupBox1.Location = New System.Drawing.Point(9, 9)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        GroupBox1.Size = New System.Drawing.Size(1332, 70)
        GroupBox1.TabIndex = 4
        GroupBox1.Text = "Details"
        dmsLuAppraisalStaffName.AllowCreate = False
        dmsLuAppraisalStaffName.Amc = 2
        dmsLuAppraisalStaffName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dmsLuAppraisalStaffName.Appearance.Options.UseFont = True
        dmsLuAppraisalStaffName.CacheResults = False
        dmsLuAppraisalStaffName.DefaultValue = Nothing
        dmsLuAppraisalStaffName.Description = Nothing
        dmsLuAppraisalStaffName.DmsDataControl = Nothing
        dmsLuAppraisalStaffName.DmsRecordName = "Appraisal"
        dmsLuAppraisalStaffName.Enabled = False
        dmsLuAppraisalStaffName.IsCompany = False
        dmsLuAppraisalStaffName.Location = New System.Drawing.Point(465, 31)
        dmsLuAppraisalStaffName.LookupAmc = "1"
        dmsLuAppraisalStaffName.LookupData = ""
        dmsLuAppraisalStaffName.LookupFileName = "PROFILE.TABLES"
        dmsLuAppraisalStaffName.LookupItemName = "6"
        dmsLuAppraisalStaffName.Name = "dmsLuAppraisalStaffName"
        dmsLuAppraisalStaffName.Size = New System.Drawing.Size(253, 23)
        dmsLuAppraisalStaffName.Svmc = 0
        dmsLuAppraisalStaffName.TabIndex = 3
        dmsLuAppraisalStaffName.TabStop = False
        dmsLuAppraisalStaffName.Value = Nothing
        dmsLuAppraisalStaffName.Vmc = 0
        Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label3.ImageAlign = Nothing
        Label3.Location = New System.Drawing.Point(387, 36)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(58, 13)
        Label3.TabIndex = 4
        Label3.Text = "Compiled By"
        Label3.TextAlign = "MiddleRight"
        dmsTxtAppraisalDate.AIPrompt = ""
        dmsTxtAppraisalDate.Amc = 1
        dmsTxtAppraisalDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dmsTxtAppraisalDate.Appearance.Options.UseFont = True
        dmsTxtAppraisalDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        dmsTxtAppraisalDate.DmsDataControl = Nothing
        dmsTxtAppraisalDate.Enabled = False
        dmsTxtAppraisalDate.HintText = ""
        dmsTxtAppraisalDate.IsModified = False
        dmsTxtAppraisalDate.IsSage = False
        dmsTxtAppraisalDate.Location = New System.Drawing.Point(247, 32)
        dmsTxtAppraisalDate.MultiLine = False
        dmsTxtAppraisalDate.MultiLineSeperator = "ü"
        dmsTxtAppraisalDate.Name = "dmsTxtAppraisalDate"
        dmsTxtAppraisalDate.Padding = New System.Windows.Forms.Padding(1)
        dmsTxtAppraisalDate.Password = False
        dmsTxtAppraisalDate.ReadOnly = False
        dmsTxtAppraisalDate.RecordName = "Appraisal"
        dmsTxtAppraisalDate.ScrollBars = System.Windows.Forms.ScrollBars.None
        dmsTxtAppraisalDate.SelectionStart = CType(0, Object)
        dmsTxtAppraisalDate.Size = New System.Drawing.Size(106, 23)
        dmsTxtAppraisalDate.Svmc = 0
        dmsTxtAppraisalDate.TabIndex = 2
        dmsTxtAppraisalDate.Type = DorleVo.DmsTextBox.DataType.Date8
        dmsTxtAppraisalDate.Vmc = 0
        dmsTxtAppraisalDate.WordWrap = False
        Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label2.ImageAlign = Nothing
        Label2.Location = New System.Drawing.Point(206, 36)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(23, 13)
        Label2.TabIndex = 2
        Label2.Text = "Date"
        Label2.TextAlign = "MiddleRight"
        dmsTxtAppraisalRef.AIPrompt = ""
        dmsTxtAppraisalRef.Amc = 32
        dmsTxtAppraisalRef.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dmsTxtAppraisalRef.Appearance.Options.UseFont = True
        dmsTxtAppraisalRef.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        dmsTxtAppraisalRef.DmsDataControl = Nothing
        dmsTxtAppraisalRef.Enabled = False
        dmsTxtAppraisalRef.HintText = ""
        dmsTxtAppraisalRef.IsModified = False
        dmsTxtAppraisalRef.IsSage = False
        dmsTxtAppraisalRef.Location = New System.Drawing.Point(95, 33)
        dmsTxtAppraisalRef.MultiLine = False
        dmsTxtAppraisalRef.MultiLineSeperator = "ü"
        dmsTxtAppraisalRef.Name = "dmsTxtAppraisalRef"
        dmsTxtAppraisalRef.Padding = New System.Windows.Forms.Padding(1)
        dmsTxtAppraisalRef.Password = False
        dmsTxtAppraisalRef.ReadOnly = False
        dmsTxtAppraisalRef.RecordName = "Appraisal"
        dmsTxtAppraisalRef.ScrollBars = System.Windows.Forms.ScrollBars.None
        dmsTxtAppraisalRef.SelectionStart = CType(0, Object)
        dmsTxtAppraisalRef.Size = New System.Drawing.Size(80, 23)
        dmsTxtAppraisalRef.Svmc = 0
        dmsTxtAppraisalRef.TabIndex = 1
        dmsTxtAppraisalRef.TabStop = False
        dmsTxtAppraisalRef.Type = DorleVo.DmsTextBox.DataType.AlphaNum
        dmsTxtAppraisalRef.Vmc = 0
        dmsTxtAppraisalRef.WordWrap = False
        Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label1.ImageAlign = Nothing
        Label1.Location = New System.Drawing.Point(13, 36)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(65, 13)
        Label1.TabIndex = 0
        Label1.Text = "Appraisal Ref"
        Label1.TextAlign = "MiddleRight"
        pnlLoading.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        pnlLoading.Controls.Add(LabelControl1)
        pnlLoading.Location = New System.Drawing.Point(9, 3)
        pnlLoading.Name = "pnlLoading"
        pnlLoading.Size = New System.Drawing.Size(1332, 0)
        pnlLoading.TabIndex = 5
        LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 20.0!)
        LabelControl1.Appearance.Options.UseFont = True
        LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl1.Location = New System.Drawing.Point(20, 20)
        LabelControl1.Name = "LabelControl1"
        LabelControl1.Size = New System.Drawing.Size(326, 100)
        LabelControl1.TabIndex = 0
        LabelControl1.Text = "Loading Data, please wait..."
        Appearance.BackColor = System.Drawing.Color.AliceBlue
        Appearance.Options.UseBackColor = True
        Appearance.Options.UseFont = True
        AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ClientSize = New System.Drawing.Size(1350, 709)
        Controls.Add(pnlLoading)
        Controls.Add(btnSave)
        Controls.Add(tabAppraisal)
        Controls.Add(btnSaveNotClose)
        Controls.Add(GroupBox1)
        Controls.Add(DmsButton3)
        Controls.Add(btnProv)
        IconOptions.Icon = CType(resources.GetObject("frmAppraisal.IconOptions.Icon"), System.Drawing.Icon)
        IconOptions.SvgImage = CType(resources.GetObject("frmAppraisal.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        LookAndFeel.SkinName = "Office 2010 Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Name = "frmAppraisal"
        Text = "Full Vehicle Appraisal [BR: 0 CO: ]"
        WindowState = System.Windows.Forms.FormWindowState.Maximized
        Controls.SetChildIndex(btnProv, 0)
        Controls.SetChildIndex(DmsButton3, 0)
        Controls.SetChildIndex(StatusBar1, 0)
        Controls.SetChildIndex(GroupBox1, 0)
        Controls.SetChildIndex(btnSaveNotClose, 0)
        Controls.SetChildIndex(tabAppraisal, 0)
        Controls.SetChildIndex(btnSave, 0)
        Controls.SetChildIndex(pnlLoading, 0)
        CType(tabAppraisal, System.ComponentModel.ISupportInitialize).EndInit()
        tabAppraisal.ResumeLayout(False)
        tpDets.ResumeLayout(False)
        CType(XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        XtraTabControl2.ResumeLayout(False)
        XtraTabPage1.ResumeLayout(False)
        XtraTabPage1.PerformLayout()
        CType(pCustName, System.ComponentModel.ISupportInitialize).EndInit()
        pCustName.ResumeLayout(False)
        pCustName.PerformLayout()
        CType(pCustEmail, System.ComponentModel.ISupportInitialize).EndInit()
        pCustEmail.ResumeLayout(False)
        pCustEmail.PerformLayout()
        CType(pnlcust2, System.ComponentModel.ISupportInitialize).EndInit()
        pnlcust2.ResumeLayout(False)
        pnlcust2.PerformLayout()
        CType(pnlcust3, System.ComponentModel.ISupportInitialize).EndInit()
        pnlcust3.ResumeLayout(False)
        pnlcust3.PerformLayout()
        XtraTabPage3.ResumeLayout(False)
        CType(GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        CType(DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gbMainComments, System.ComponentModel.ISupportInitialize).EndInit()
        gbMainComments.ResumeLayout(False)
        CType(gbCondDates, System.ComponentModel.ISupportInitialize).EndInit()
        gbCondDates.ResumeLayout(False)
        gbCondDates.PerformLayout()
        CType(gbServInfo, System.ComponentModel.ISupportInitialize).EndInit()
        gbServInfo.ResumeLayout(False)
        gbServInfo.PerformLayout()
        CType(DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gbFin, System.ComponentModel.ISupportInitialize).EndInit()
        gbFin.ResumeLayout(False)
        CType(DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        XtraTabPage4.ResumeLayout(False)
        tpValuation.ResumeLayout(False)
        CType(GroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox11.ResumeLayout(False)
        GroupBox11.PerformLayout()
        CType(GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        CType(GroupBox19, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox19.ResumeLayout(False)
        GroupBox19.PerformLayout()
        CType(pnlVal, System.ComponentModel.ISupportInitialize).EndInit()
        pnlVal.ResumeLayout(False)
        pnlVal.PerformLayout()
        CType(Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        CType(Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        CType(GroupBox18, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox18.ResumeLayout(False)
        GroupBox18.PerformLayout()
        CType(GroupBox17, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox17.ResumeLayout(False)
        GroupBox17.PerformLayout()
        CType(GroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox8.ResumeLayout(False)
        GroupBox8.PerformLayout()
        tpVehData.ResumeLayout(False)
        CType(XtraTabControl3, System.ComponentModel.ISupportInitialize).EndInit()
        XtraTabControl3.ResumeLayout(False)
        XtraTabPage6.ResumeLayout(False)
        CType(gbCarDim, System.ComponentModel.ISupportInitialize).EndInit()
        gbCarDim.ResumeLayout(False)
        gbCarDim.PerformLayout()
        CType(gbMetrics, System.ComponentModel.ISupportInitialize).EndInit()
        gbMetrics.ResumeLayout(False)
        gbMetrics.PerformLayout()
        CType(gbMass, System.ComponentModel.ISupportInitialize).EndInit()
        gbMass.ResumeLayout(False)
        gbMass.PerformLayout()
        CType(gbVanDim, System.ComponentModel.ISupportInitialize).EndInit()
        gbVanDim.ResumeLayout(False)
        gbVanDim.PerformLayout()
        CType(gbVehTech, System.ComponentModel.ISupportInitialize).EndInit()
        gbVehTech.ResumeLayout(False)
        gbVehTech.PerformLayout()
        CType(pnlSplit, System.ComponentModel.ISupportInitialize).EndInit()
        XtraTabPage7.ResumeLayout(False)
        CType(gbIns, System.ComponentModel.ISupportInitialize).EndInit()
        gbIns.ResumeLayout(False)
        gbIns.PerformLayout()
        CType(gbNcap, System.ComponentModel.ISupportInitialize).EndInit()
        gbNcap.ResumeLayout(False)
        gbNcap.PerformLayout()
        CType(pbNcapOverall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(pbNcapSafety, System.ComponentModel.ISupportInitialize).EndInit()
        CType(pbNcapPed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(pbNcapChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(pbNcapAdult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gbPerf, System.ComponentModel.ISupportInitialize).EndInit()
        gbPerf.ResumeLayout(False)
        gbPerf.PerformLayout()
        CType(gbDate, System.ComponentModel.ISupportInitialize).EndInit()
        gbDate.ResumeLayout(False)
        gbDate.PerformLayout()
        CType(gbScrap, System.ComponentModel.ISupportInitialize).EndInit()
        gbScrap.ResumeLayout(False)
        gbScrap.PerformLayout()
        CType(gbCode, System.ComponentModel.ISupportInitialize).EndInit()
        gbCode.ResumeLayout(False)
        gbCode.PerformLayout()
        XtraTabPage8.ResumeLayout(False)
        CType(gbEm, System.ComponentModel.ISupportInitialize).EndInit()
        gbEm.ResumeLayout(False)
        gbEm.PerformLayout()
        CType(gbFuel, System.ComponentModel.ISupportInitialize).EndInit()
        gbFuel.ResumeLayout(False)
        gbFuel.PerformLayout()
        tpCond.ResumeLayout(False)
        tpCond.PerformLayout()
        CType(pnlCarCondition, System.ComponentModel.ISupportInitialize).EndInit()
        pnlCarCondition.ResumeLayout(False)
        CType(pbCar, System.ComponentModel.ISupportInitialize).EndInit()
        tpVehDetsCont.ResumeLayout(False)
        CType(gbAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        gbAttachments.ResumeLayout(False)
        CType(gbOverallAssessment, System.ComponentModel.ISupportInitialize).EndInit()
        gbOverallAssessment.ResumeLayout(False)
        gbOverallAssessment.PerformLayout()
        CType(rdgEngine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(pnlCondInt, System.ComponentModel.ISupportInitialize).EndInit()
        pnlCondInt.ResumeLayout(False)
        pnlCondInt.PerformLayout()
        CType(pnlCondElec, System.ComponentModel.ISupportInitialize).EndInit()
        pnlCondElec.ResumeLayout(False)
        pnlCondElec.PerformLayout()
        CType(pnlCondSusp, System.ComponentModel.ISupportInitialize).EndInit()
        pnlCondSusp.ResumeLayout(False)
        pnlCondSusp.PerformLayout()
        CType(pnlCondTyres, System.ComponentModel.ISupportInitialize).EndInit()
        pnlCondTyres.ResumeLayout(False)
        pnlCondTyres.PerformLayout()
        CType(pnlCondBrk, System.ComponentModel.ISupportInitialize).EndInit()
        pnlCondBrk.ResumeLayout(False)
        pnlCondBrk.PerformLayout()
        CType(pnlCondExh, System.ComponentModel.ISupportInitialize).EndInit()
        pnlCondExh.ResumeLayout(False)
        pnlCondExh.PerformLayout()
        CType(pnlCondTrans, System.ComponentModel.ISupportInitialize).EndInit()
        pnlCondTrans.ResumeLayout(False)
        pnlCondTrans.PerformLayout()
        CType(pnlCondEng, System.ComponentModel.ISupportInitialize).EndInit()
        pnlCondEng.ResumeLayout(False)
        pnlCondEng.PerformLayout()
        CType(rdgTransmission.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(rdgExhaust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(rdgBrakes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(rdgTyres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(rdgSuspension.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(rdgElectrics.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(rdgInterior.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gbChecklist, System.ComponentModel.ISupportInitialize).EndInit()
        gbChecklist.ResumeLayout(False)
        CType(DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gbReadings, System.ComponentModel.ISupportInitialize).EndInit()
        gbReadings.ResumeLayout(False)
        gbReadings.PerformLayout()
        CType(GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        CType(pnlLoading, System.ComponentModel.ISupportInitialize).EndInit()
        pnlLoading.ResumeLayout(False)
        ResumeLayout(False)
        PerformLayout()

    End Sub

End Class
