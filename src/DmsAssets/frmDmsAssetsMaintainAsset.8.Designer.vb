Partial Class frmDmsAssetsMaintainAsset
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsAssetsMaintainAsset))
        Dim ClsDmsData10 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Dim ClsDmsData13 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Dim ClsDmsData14 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        '
        'rptDepreciation
        '
        Me.rptDepreciation.Name = "rptDepreciation"
        Me.rptDepreciation.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptDepreciation.ScrollTrack = False
        Me.rptDepreciation.ShowSelectedCell = True
        Me.rptDepreciation.Size = New System.Drawing.Size(250, 151)
        Me.rptDepreciation.SourceDataView = Nothing
        Me.rptDepreciation.TabIndex = 64
        Me.rptDepreciation.ToolTipController = Nothing
        Me.rptDepreciation.WrapCellPointer = False
        '
        'DmsTextBox35
        '
        Me.DmsTextBox35.AIPrompt = ""
        Me.DmsTextBox35.Amc = CType(160, Short)
        Me.DmsTextBox35.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox35.Appearance.Options.UseFont = True
        Me.DmsTextBox35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox35.DmsDataControl = Nothing
        Me.DmsTextBox35.Enabled = False
        Me.DmsTextBox35.IsModified = False
        Me.DmsTextBox35.IsSage = False
        Me.DmsTextBox35.Location = New System.Drawing.Point(402, 110)
        Me.DmsTextBox35.MultiLine = False
        Me.DmsTextBox35.MultiLineSeperator = "ü"
        Me.DmsTextBox35.Name = "DmsTextBox35"
        Me.DmsTextBox35.Password = False
        Me.DmsTextBox35.RecordName = "asset"
        Me.DmsTextBox35.SelectionStart = CType(0, Short)
        Me.DmsTextBox35.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox35.Svmc = CType(0, Short)
        Me.DmsTextBox35.TabIndex = 60
        Me.DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox35.Vmc = CType(2, Short)
        Me.DmsTextBox35.WordWrap = False
        '
        'Label69
        '
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label69.ImageAlign = Nothing
        Me.Label69.Location = New System.Drawing.Point(280, 112)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(71, 13)
        Me.Label69.TabIndex = 59
        Me.Label69.Text = "Month To Date"
        Me.Label69.TextAlign = Nothing
        '
        'DmsTextBox41
        '
        Me.DmsTextBox41.AIPrompt = ""
        Me.DmsTextBox41.Amc = CType(162, Short)
        Me.DmsTextBox41.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox41.Appearance.Options.UseFont = True
        Me.DmsTextBox41.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox41.DmsDataControl = Nothing
        Me.DmsTextBox41.Enabled = False
        Me.DmsTextBox41.IsModified = False
        Me.DmsTextBox41.IsSage = False
        Me.DmsTextBox41.Location = New System.Drawing.Point(402, 137)
        Me.DmsTextBox41.MultiLine = False
        Me.DmsTextBox41.MultiLineSeperator = "ü"
        Me.DmsTextBox41.Name = "DmsTextBox41"
        Me.DmsTextBox41.Password = False
        Me.DmsTextBox41.RecordName = "asset"
        Me.DmsTextBox41.SelectionStart = CType(0, Short)
        Me.DmsTextBox41.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox41.Svmc = CType(0, Short)
        Me.DmsTextBox41.TabIndex = 58
        Me.DmsTextBox41.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox41.Vmc = CType(1, Short)
        Me.DmsTextBox41.WordWrap = False
        '
        'Label75
        '
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label75.ImageAlign = Nothing
        Me.Label75.Location = New System.Drawing.Point(280, 139)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(68, 13)
        Me.Label75.TabIndex = 57
        Me.Label75.Text = "Stand in Value"
        Me.Label75.TextAlign = Nothing
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.AIPrompt = ""
        Me.DmsTextBox24.Amc = CType(160, Short)
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.Enabled = False
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(402, 83)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.RecordName = "asset"
        Me.DmsTextBox24.SelectionStart = CType(0, Short)
        Me.DmsTextBox24.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox24.Svmc = CType(0, Short)
        Me.DmsTextBox24.TabIndex = 56
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox24.Vmc = CType(1, Short)
        Me.DmsTextBox24.WordWrap = False
        '
        'Label46
        '
        Me.Label46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label46.ImageAlign = Nothing
        Me.Label46.Location = New System.Drawing.Point(280, 85)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(107, 13)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = "Written Down To Date"
        Me.Label46.TextAlign = Nothing
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.AIPrompt = ""
        Me.DmsTextBox22.Amc = CType(42, Short)
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.Enabled = False
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(402, 56)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.RecordName = "asset"
        Me.DmsTextBox22.SelectionStart = CType(0, Short)
        Me.DmsTextBox22.Size = New System.Drawing.Size(90, 24)
        Me.DmsTextBox22.Svmc = CType(0, Short)
        Me.DmsTextBox22.TabIndex = 54
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox22.Vmc = CType(0, Short)
        Me.DmsTextBox22.WordWrap = False
        '
        'Label44
        '
        Me.Label44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label44.ImageAlign = Nothing
        Me.Label44.Location = New System.Drawing.Point(280, 58)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(95, 13)
        Me.Label44.TabIndex = 53
        Me.Label44.Text = "Original Asset Value"
        Me.Label44.TextAlign = Nothing
        '
        'Label30
        '
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(7, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Profile"
        Me.Label30.TextAlign = Nothing
        '
        'tabOutstandingPO
        '
        Me.tabOutstandingPO.Controls.Add(Me.rptOutstandingPo)
        Me.tabOutstandingPO.Name = "tabOutstandingPO"
        Me.tabOutstandingPO.Size = New System.Drawing.Size(1332, 324)
        Me.tabOutstandingPO.Text = "Outstanding Purchase Orders"
        '
        'rptOutstandingPo
        '
        Me.rptOutstandingPo.AllowColumnMove = False
        Me.rptOutstandingPo.AllowSort = True
        Me.rptOutstandingPo.AllowUpdate = False
        Me.rptOutstandingPo.AllowUpdateOnBlur = False
        Me.rptOutstandingPo.AlternatingRows = False
        Me.rptOutstandingPo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptOutstandingPo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptOutstandingPo.Appearance.Options.UseFont = True
        Me.rptOutstandingPo.AutoFilter = True
        Me.rptOutstandingPo.CaptionHeight = 0
        Me.rptOutstandingPo.CollapseColor = System.Drawing.Color.Empty
        Me.rptOutstandingPo.ComboBoxSource = Nothing
        Me.rptOutstandingPo.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptOutstandingPo.DataMember = ""
        Me.rptOutstandingPo.DataSource = Nothing
        Me.rptOutstandingPo.DataView = Nothing
        ClsDmsData10.NoEvents = False
        ClsDmsData10.OperatingSilent = False
        ClsDmsData10.SessionId = ""
        Me.rptOutstandingPo.DmsDataControl = ClsDmsData10
        Me.rptOutstandingPo.ExpandColor = System.Drawing.Color.Empty
        Me.rptOutstandingPo.ExportInProgress = False
        Me.rptOutstandingPo.FetchRowStyles = False
        Me.rptOutstandingPo.FilterBar = False
        Me.rptOutstandingPo.GroupBar = False
        Me.rptOutstandingPo.GroupByCaption = Nothing
        Me.rptOutstandingPo.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Hide
        Me.rptOutstandingPo.Heading = Nothing
        Me.rptOutstandingPo.Location = New System.Drawing.Point(9, 9)
        Me.rptOutstandingPo.LookupDataSource = Nothing
        Me.rptOutstandingPo.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptOutstandingPo.MarqueeStyle = Nothing
        Me.rptOutstandingPo.MultiSelect = False
        Me.rptOutstandingPo.Name = "rptOutstandingPo"
        Me.rptOutstandingPo.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptOutstandingPo.ScrollTrack = False
        Me.rptOutstandingPo.ShowSelectedCell = True
        Me.rptOutstandingPo.Size = New System.Drawing.Size(1314, 306)
        Me.rptOutstandingPo.SourceDataView = Nothing
        Me.rptOutstandingPo.TabIndex = 0
        Me.rptOutstandingPo.ToolTipController = Nothing
        Me.rptOutstandingPo.WrapCellPointer = False
        '
        'tabIncome
        '
        Me.tabIncome.Controls.Add(Me.rptIncome)
        Me.tabIncome.Name = "tabIncome"
        Me.tabIncome.Size = New System.Drawing.Size(1332, 324)
        Me.tabIncome.Text = "Income History"
        '
        'rptIncome
        '
        Me.rptIncome.AllowColumnMove = False
        Me.rptIncome.AllowSort = True
        Me.rptIncome.AllowUpdate = False
        Me.rptIncome.AllowUpdateOnBlur = False
        Me.rptIncome.AlternatingRows = False
        Me.rptIncome.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptIncome.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptIncome.Appearance.Options.UseFont = True
        Me.rptIncome.AutoFilter = True
        Me.rptIncome.CaptionHeight = 0
        Me.rptIncome.CollapseColor = System.Drawing.Color.Empty
        Me.rptIncome.ComboBoxSource = Nothing
        Me.rptIncome.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptIncome.DataMember = ""
        Me.rptIncome.DataSource = Nothing
        Me.rptIncome.DataView = Nothing
        ClsDmsData13.NoEvents = False
        ClsDmsData13.OperatingSilent = False
        ClsDmsData13.SessionId = ""
        Me.rptIncome.DmsDataControl = ClsDmsData13
        Me.rptIncome.ExpandColor = System.Drawing.Color.Empty
        Me.rptIncome.ExportInProgress = False
        Me.rptIncome.FetchRowStyles = False
        Me.rptIncome.FilterBar = False
        Me.rptIncome.GroupBar = False
        Me.rptIncome.GroupByCaption = Nothing
        Me.rptIncome.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Hide
        Me.rptIncome.Heading = Nothing
        Me.rptIncome.Location = New System.Drawing.Point(9, 9)
        Me.rptIncome.LookupDataSource = Nothing
        Me.rptIncome.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptIncome.MarqueeStyle = Nothing
        Me.rptIncome.MultiSelect = False
        Me.rptIncome.Name = "rptIncome"
        Me.rptIncome.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptIncome.ScrollTrack = False
        Me.rptIncome.ShowSelectedCell = True
        Me.rptIncome.Size = New System.Drawing.Size(1314, 306)
        Me.rptIncome.SourceDataView = Nothing
        Me.rptIncome.TabIndex = 0
        Me.rptIncome.ToolTipController = Nothing
        Me.rptIncome.WrapCellPointer = False
        '
        'tabRecharges
        '
        Me.tabRecharges.Controls.Add(Me.btnManualRecharge)
        Me.tabRecharges.Controls.Add(Me.rptRecharges)
        Me.tabRecharges.Name = "tabRecharges"
        Me.tabRecharges.Size = New System.Drawing.Size(1332, 324)
        Me.tabRecharges.Text = "Recharges"
        '
        'btnManualRecharge
        '
        Me.btnManualRecharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnManualRecharge.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnManualRecharge.Appearance.Options.UseFont = True
        Me.btnManualRecharge.DefaultButton = False
        Me.btnManualRecharge.DmsDataControl = Nothing
        Me.btnManualRecharge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnManualRecharge.Location = New System.Drawing.Point(1239, 285)
        Me.btnManualRecharge.Name = "btnManualRecharge"
        Me.btnManualRecharge.Size = New System.Drawing.Size(79, 23)
        Me.btnManualRecharge.TabIndex = 1
        Me.btnManualRecharge.Text = "Manual"
        Me.btnManualRecharge.UseVisualStyleBackColor = False
        '
        'rptRecharges
        '
        Me.rptRecharges.AllowColumnMove = False
        Me.rptRecharges.AllowSort = True
        Me.rptRecharges.AllowUpdate = False
        Me.rptRecharges.AllowUpdateOnBlur = False
        Me.rptRecharges.AlternatingRows = False
        Me.rptRecharges.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptRecharges.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptRecharges.Appearance.Options.UseFont = True
        Me.rptRecharges.AutoFilter = True
        Me.rptRecharges.CaptionHeight = 0
        Me.rptRecharges.CollapseColor = System.Drawing.Color.Empty
        Me.rptRecharges.ComboBoxSource = Nothing
        Me.rptRecharges.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptRecharges.DataMember = ""
        Me.rptRecharges.DataSource = Nothing
        Me.rptRecharges.DataView = Nothing
        ClsDmsData14.NoEvents = False
        ClsDmsData14.OperatingSilent = False
        ClsDmsData14.SessionId = ""
        Me.rptRecharges.DmsDataControl = ClsDmsData14
        Me.rptRecharges.ExpandColor = System.Drawing.Color.Empty
        Me.rptRecharges.ExportInProgress = False
        Me.rptRecharges.FetchRowStyles = False
        Me.rptRecharges.FilterBar = False
        Me.rptRecharges.GroupBar = False
        Me.rptRecharges.GroupByCaption = Nothing
        Me.rptRecharges.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Hide
        Me.rptRecharges.Heading = Nothing
        Me.rptRecharges.Location = New System.Drawing.Point(9, 9)
        Me.rptRecharges.LookupDataSource = Nothing
        Me.rptRecharges.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptRecharges.MarqueeStyle = Nothing
        Me.rptRecharges.MultiSelect = False
        Me.rptRecharges.Name = "rptRecharges"
        Me.rptRecharges.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptRecharges.ScrollTrack = False
        Me.rptRecharges.ShowSelectedCell = True
        Me.rptRecharges.Size = New System.Drawing.Size(1214, 306)
        Me.rptRecharges.SourceDataView = Nothing
        Me.rptRecharges.TabIndex = 0
        Me.rptRecharges.ToolTipController = Nothing
        Me.rptRecharges.WrapCellPointer = False
        '
        'dmsBtnCloseForm
        '
        Me.dmsBtnCloseForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnCloseForm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnCloseForm.Appearance.Options.UseFont = True
        Me.dmsBtnCloseForm.DefaultButton = False
        Me.dmsBtnCloseForm.DmsDataControl = Nothing
        Me.dmsBtnCloseForm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnCloseForm.Location = New System.Drawing.Point(1230, 666)
        Me.dmsBtnCloseForm.Name = "dmsBtnCloseForm"
        Me.dmsBtnCloseForm.Size = New System.Drawing.Size(110, 34)
        Me.dmsBtnCloseForm.TabIndex = 56
        Me.dmsBtnCloseForm.Text = "Save"
        Me.dmsBtnCloseForm.UseVisualStyleBackColor = False
        '
        'frmDmsAssetsMaintainAsset
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.dmsBtnCloseForm)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDmsAssetsMaintainAsset.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmDmsAssetsMaintainAsset"
        Me.Text = "Maintain Asset"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnCloseForm, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtFulleOwned.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.tabDisposal.ResumeLayout(False)
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.GroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.GroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.GroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.tabOutstandingPO.ResumeLayout(False)
        Me.tabIncome.ResumeLayout(False)
        Me.tabRecharges.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
