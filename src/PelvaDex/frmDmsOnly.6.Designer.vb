Partial Class frmDmsOnly
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsOnly))
        Dim _clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(47, 536)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "DMS.TEXT"
        Me.DmsLookup2.LookupItemName = "FORCE24.ALLFIELDS"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(456, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 36
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(16, 536)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(25, 13)
        Me.DmsLabel7.TabIndex = 32
        Me.DmsLabel7.Text = "Field "
        Me.DmsLabel7.TextAlign = Nothing
        Me.DmsTextBox20.AIPrompt = ""
        Me.DmsTextBox20.Amc = 32
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.HintText = ""
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(509, 536)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.ReadOnly = False
        Me.DmsTextBox20.RecordName = "force24Settings"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(191, 24)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 31
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.CharacterString
        Me.DmsTextBox20.Vmc = 1
        Me.DmsTextBox20.WordWrap = False
        Me.DmsReport2.AllowColumnMove = True
        Me.DmsReport2.AllowSort = True
        Me.DmsReport2.AllowUpdate = False
        Me.DmsReport2.AllowUpdateOnBlur = False
        Me.DmsReport2.AlternatingRows = False
        Me.DmsReport2.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.DmsReport2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport2.Appearance.Options.UseBorderColor = True
        Me.DmsReport2.Appearance.Options.UseFont = True
        Me.DmsReport2.AutoFilter = True
        Me.DmsReport2.CacheResults = False
        Me.DmsReport2.CaptionHeight = 0
        Me.DmsReport2.CollapseColor = System.Drawing.Color.Empty
        Me.DmsReport2.ComboBoxSource = Nothing
        Me.DmsReport2.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport2.DataMember = ""
        Me.DmsReport2.DataSource = Nothing
        Me.DmsReport2.DataView = Nothing
        Me.DmsReport2.DisableDefaultRightClick = False
        _clsDmsData2.NoEvents = False
        _clsDmsData2.OperatingSilent = False
        _clsDmsData2.SessionId = Nothing
        Me.DmsReport2.DmsDataControl = _clsDmsData2
        Me.DmsReport2.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport2.ExportInProgress = False
        Me.DmsReport2.FetchRowStyles = False
        Me.DmsReport2.FilterBar = False
        Me.DmsReport2.GroupBar = False
        Me.DmsReport2.GroupByCaption = Nothing
        Me.DmsReport2.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Disabled
        Me.DmsReport2.Heading = Nothing
        Me.DmsReport2.Location = New System.Drawing.Point(20, 175)
        Me.DmsReport2.LookupDataSource = Nothing
        Me.DmsReport2.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DmsReport2.MarqueeStyle = Nothing
        Me.DmsReport2.MultiSelect = False
        Me.DmsReport2.Name = "DmsReport2"
        Me.DmsReport2.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport2.ScrollTrack = False
        Me.DmsReport2.ShowSelectedCell = True
        Me.DmsReport2.Size = New System.Drawing.Size(680, 341)
        Me.DmsReport2.SourceDataView = Nothing
        Me.DmsReport2.TabIndex = 29
        Me.DmsReport2.ToolTipController = Nothing
        Me.DmsReport2.WrapCellPointer = False
        Me.BtnSaveForce24Settings.Location = New System.Drawing.Point(435, 27)
        Me.BtnSaveForce24Settings.Name = "BtnSaveForce24Settings"
        Me.BtnSaveForce24Settings.Size = New System.Drawing.Size(125, 23)
        Me.BtnSaveForce24Settings.TabIndex = 28
        Me.BtnSaveForce24Settings.Text = "Save Settings"
        Me.LabelControl9.Location = New System.Drawing.Point(22, 124)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl9.TabIndex = 22
        Me.LabelControl9.Text = "Authentication Url"
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 4
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(133, 120)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "force24Settings"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(266, 26)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 21
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.CharacterString
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        Me.LabelControl10.Location = New System.Drawing.Point(22, 92)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl10.TabIndex = 20
        Me.LabelControl10.Text = "Dealer Secret"
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 3
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(133, 88)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "force24Settings"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(266, 26)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 19
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.CharacterString
        Me.DmsTextBox14.Vmc = 0
        Me.DmsTextBox14.WordWrap = False
        Me.LabelControl11.Location = New System.Drawing.Point(22, 60)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl11.TabIndex = 18
        Me.LabelControl11.Text = "Dealer Id"
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 2
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(133, 56)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "force24Settings"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(266, 26)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 17
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.CharacterString
        Me.DmsTextBox15.Vmc = 0
        Me.DmsTextBox15.WordWrap = False
        Me.LabelControl12.Location = New System.Drawing.Point(22, 28)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl12.TabIndex = 16
        Me.LabelControl12.Text = "Endpoint Url"
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 1
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(133, 24)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "force24Settings"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(266, 26)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 15
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.CharacterString
        Me.DmsTextBox17.Vmc = 1
        Me.DmsTextBox17.WordWrap = False
        Me.VehicleMonitoring.Controls.Add(Me.Cancel)
        Me.VehicleMonitoring.Controls.Add(Me.Save)
        Me.VehicleMonitoring.Controls.Add(Me.TabControl1)
        Me.VehicleMonitoring.Name = "VehicleMonitoring"
        Me.VehicleMonitoring.Size = New System.Drawing.Size(988, 694)
        Me.VehicleMonitoring.Text = "Monitoring Solution"
        Me.Cancel.Location = New System.Drawing.Point(907, 397)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(75, 23)
        Me.Cancel.TabIndex = 8
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = True
        Me.Save.Location = New System.Drawing.Point(3, 397)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(75, 23)
        Me.Save.TabIndex = 7
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = True
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(983, 388)
        Me.TabControl1.TabIndex = 5
        Me.TabPage7.Controls.Add(Me.Label40)
        Me.TabPage7.Controls.Add(Me.DmsTextBox18)
        Me.TabPage7.Controls.Add(Me.btnHowManyRec)
        Me.TabPage7.Controls.Add(Me.Label11)
        Me.TabPage7.Controls.Add(Me.DmsTextBox9)
        Me.TabPage7.Controls.Add(Me.ChkMonitorSolution)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(975, 362)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "Vehicle Setup"
        Me.TabPage7.UseVisualStyleBackColor = True
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(314, 69)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(98, 13)
        Me.Label40.TabIndex = 11
        Me.Label40.Text = "Number of vehicles"
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 1
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(317, 85)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "NumOfVeh"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(99, 26)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 10
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.CharacterString
        Me.DmsTextBox18.Vmc = 0
        Me.DmsTextBox18.WordWrap = False
        Me.btnHowManyRec.Location = New System.Drawing.Point(148, 85)
        Me.btnHowManyRec.Name = "btnHowManyRec"
        Me.btnHowManyRec.Size = New System.Drawing.Size(142, 26)
        Me.btnHowManyRec.TabIndex = 9
        Me.btnHowManyRec.Text = "Check how many records"
        Me.btnHowManyRec.UseVisualStyleBackColor = True
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 69)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Number of monts "
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 2
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(16, 85)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "VehicleMonitoring"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(99, 26)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 3
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.CharacterString
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        Me.ChkMonitorSolution.Amc = 1
        Me.ChkMonitorSolution.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.ChkMonitorSolution.DmsDataControl = Nothing
        Me.ChkMonitorSolution.enabled = True
        Me.ChkMonitorSolution.FlatStyle = Nothing
        Me.ChkMonitorSolution.Location = New System.Drawing.Point(13, 34)
        Me.ChkMonitorSolution.Name = "ChkMonitorSolution"
        Me.ChkMonitorSolution.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkMonitorSolution.Properties.Appearance.Options.UseFont = True
        Me.ChkMonitorSolution.Properties.Caption = "Enabled"
        Me.ChkMonitorSolution.RecordName = "VehicleMonitoring"
        Me.ChkMonitorSolution.Size = New System.Drawing.Size(133, 19)
        Me.ChkMonitorSolution.Svmc = 0
        Me.ChkMonitorSolution.TabIndex = 2
        Me.ChkMonitorSolution.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.ChkMonitorSolution.TextImageRelation = Nothing
        Me.ChkMonitorSolution.UseVisualStyleBackColor = False
        Me.ChkMonitorSolution.Vmc = 0
        Me.PictureBox1.Location = New System.Drawing.Point(32, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 40)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        Me.DmsCheckBox10.Amc = 1
        Me.DmsCheckBox10.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox10.DmsDataControl = Nothing
        Me.DmsCheckBox10.enabled = True
        Me.DmsCheckBox10.FlatStyle = "Flat"
        Me.DmsCheckBox10.Location = New System.Drawing.Point(22, 319)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox10.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox10.Properties.Appearance.Options.UseTextOptions = True
        Me.DmsCheckBox10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox10.Properties.Caption = "Use Microsoft Authentication "
        Me.DmsCheckBox10.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox10.RecordName = "Microsoft"
        Me.DmsCheckBox10.Size = New System.Drawing.Size(308, 19)
        Me.DmsCheckBox10.Svmc = 0
        Me.DmsCheckBox10.TabIndex = 14
        Me.DmsCheckBox10.TextAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox10.TextImageRelation = Nothing
        Me.DmsCheckBox10.UseVisualStyleBackColor = False
        Me.DmsCheckBox10.Vmc = 0
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1002, 731)
        Me.Controls.Add(Me.Tabpages1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmDmsOnly.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmDmsOnly.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmDmsOnly"
        Me.Text = "DMS Setup Only [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Tabpages1, 0)
        CType(Me.Tabpages1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tabpages1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.chkSolvaTixOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlUsage.ResumeLayout(False)
        Me.pnlUsageTitle.ResumeLayout(False)
        Me.pnlUsageTitle.PerformLayout()
        Me.pnlUsageDets.ResumeLayout(False)
        Me.pnlUsageDets.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.pnlExts.ResumeLayout(False)
        Me.pnlDocMailTop.ResumeLayout(False)
        Me.pnlInfo.ResumeLayout(False)
        Me.pnlInfo.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.HtmlEditor.Toolbar1.ResumeLayout(False)
        Me.HtmlEditor.Toolbar1.PerformLayout()
        Me.HtmlEditor.Toolbar2.ResumeLayout(False)
        Me.HtmlEditor.Toolbar2.PerformLayout()
        Me.HtmlEditor.ResumeLayout(False)
        Me.HtmlEditor.PerformLayout()
        Me.Signable.ResumeLayout(False)
        Me.Signable.PerformLayout()
        Me.TpMotorviseSettings.ResumeLayout(False)
        Me.TpMotorviseSettings.PerformLayout()
        CType(Me.ChkMotorviseAccountCreated.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbpForce24.ResumeLayout(False)
        Me.TbpForce24.PerformLayout()
        Me.VehicleMonitoring.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.ChkMonitorSolution.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
