Imports PrideRel
Imports EvlaTo
Imports DorleVo
Imports TalvoTia
Imports JalriTo
Imports DevExpress.XtraEditors
Imports System.Drawing

Partial Public Class frmViewPart
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewPart))
        Me.txtCategory.DmsRecordName = "Part"
        Me.txtCategory.IsCompany = False
        Me.txtCategory.Location = New System.Drawing.Point(110, 52)
        Me.txtCategory.LookupAmc = "1"
        Me.txtCategory.LookupData = ""
        Me.txtCategory.LookupFileName = "PROFILE.TABLES"
        Me.txtCategory.LookupItemName = "FRANCHISE"
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(301, 24)
        Me.txtCategory.Svmc = 0
        Me.txtCategory.TabIndex = 34
        Me.txtCategory.Value = Nothing
        Me.txtCategory.Vmc = 2
        '
        'DmsLkpProductStatus
        '
        Me.DmsLkpProductStatus.AllowCreate = False
        Me.DmsLkpProductStatus.Amc = 110
        Me.DmsLkpProductStatus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLkpProductStatus.Appearance.Options.UseFont = True
        Me.DmsLkpProductStatus.CacheResults = False
        Me.DmsLkpProductStatus.DefaultValue = "1"
        Me.DmsLkpProductStatus.Description = New String(-1) {}
        Me.DmsLkpProductStatus.DmsDataControl = Nothing
        Me.DmsLkpProductStatus.DmsRecordName = "Part"
        Me.DmsLkpProductStatus.IsCompany = True
        Me.DmsLkpProductStatus.Location = New System.Drawing.Point(110, 239)
        Me.DmsLkpProductStatus.LookupAmc = "1"
        Me.DmsLkpProductStatus.LookupData = ""
        Me.DmsLkpProductStatus.LookupFileName = "PROFILE.TABLES"
        Me.DmsLkpProductStatus.LookupItemName = "SHOPIFY.PRODUCT.STATUS"
        Me.DmsLkpProductStatus.Name = "DmsLkpProductStatus"
        Me.DmsLkpProductStatus.Size = New System.Drawing.Size(121, 24)
        Me.DmsLkpProductStatus.Svmc = 0
        Me.DmsLkpProductStatus.TabIndex = 27
        Me.DmsLkpProductStatus.Value = New String(-1) {}
        Me.DmsLkpProductStatus.Vmc = 6
        '
        'dmstxtProductTags
        '
        Me.dmstxtProductTags.AIPrompt = ""
        Me.dmstxtProductTags.Amc = 110
        Me.dmstxtProductTags.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmstxtProductTags.DmsDataControl = Nothing
        Me.dmstxtProductTags.HintText = ""
        Me.dmstxtProductTags.IsModified = False
        Me.dmstxtProductTags.IsSage = False
        Me.dmstxtProductTags.Location = New System.Drawing.Point(110, 272)
        Me.dmstxtProductTags.MultiLine = False
        Me.dmstxtProductTags.MultiLineSeperator = "ü"
        Me.dmstxtProductTags.Name = "dmstxtProductTags"
        Me.dmstxtProductTags.Padding = New System.Windows.Forms.Padding(1)
        Me.dmstxtProductTags.Password = False
        Me.dmstxtProductTags.ReadOnly = False
        Me.dmstxtProductTags.RecordName = "Part"
        Me.dmstxtProductTags.SelectionStart = CType(0, Object)
        Me.dmstxtProductTags.Size = New System.Drawing.Size(121, 26)
        Me.dmstxtProductTags.Svmc = 0
        Me.dmstxtProductTags.TabIndex = 33
        Me.dmstxtProductTags.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.dmstxtProductTags.Vmc = 7
        Me.dmstxtProductTags.WordWrap = False
        '
        'DmstxtmDescription
        '
        Me.DmstxtmDescription.AIPrompt = ""
        Me.DmstxtmDescription.Amc = 110
        Me.DmstxtmDescription.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmstxtmDescription.Appearance.Options.UseFont = True
        Me.DmstxtmDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmstxtmDescription.DmsDataControl = Nothing
        Me.DmstxtmDescription.HintText = ""
        Me.DmstxtmDescription.IsModified = False
        Me.DmstxtmDescription.IsSage = False
        Me.DmstxtmDescription.Location = New System.Drawing.Point(110, 115)
        Me.DmstxtmDescription.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.DmstxtmDescription.MultiLine = True
        Me.DmstxtmDescription.MultiLineSeperator = "ü"
        Me.DmstxtmDescription.Name = "DmstxtmDescription"
        Me.DmstxtmDescription.Padding = New System.Windows.Forms.Padding(1)
        Me.DmstxtmDescription.Password = False
        Me.DmstxtmDescription.ReadOnly = False
        Me.DmstxtmDescription.RecordName = "Part"
        Me.DmstxtmDescription.SelectionStart = CType(0, Object)
        Me.DmstxtmDescription.Size = New System.Drawing.Size(301, 90)
        Me.DmstxtmDescription.Svmc = 0
        Me.DmstxtmDescription.TabIndex = 32
        Me.DmstxtmDescription.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmstxtmDescription.Vmc = 4
        Me.DmstxtmDescription.WordWrap = False
        '
        'txtVendor
        '
        Me.txtVendor.AIPrompt = ""
        Me.txtVendor.Amc = 110
        Me.txtVendor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtVendor.DmsDataControl = Nothing
        Me.txtVendor.HintText = ""
        Me.txtVendor.IsModified = False
        Me.txtVendor.IsSage = False
        Me.txtVendor.Location = New System.Drawing.Point(110, 85)
        Me.txtVendor.MultiLine = False
        Me.txtVendor.MultiLineSeperator = "ü"
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.Padding = New System.Windows.Forms.Padding(1)
        Me.txtVendor.Password = False
        Me.txtVendor.ReadOnly = False
        Me.txtVendor.RecordName = "Part"
        Me.txtVendor.SelectionStart = CType(0, Object)
        Me.txtVendor.Size = New System.Drawing.Size(301, 26)
        Me.txtVendor.Svmc = 0
        Me.txtVendor.TabIndex = 30
        Me.txtVendor.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.txtVendor.Vmc = 3
        Me.txtVendor.WordWrap = False
        '
        'txtProductTitle
        '
        Me.txtProductTitle.AIPrompt = ""
        Me.txtProductTitle.Amc = 110
        Me.txtProductTitle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtProductTitle.DmsDataControl = Nothing
        Me.txtProductTitle.HintText = ""
        Me.txtProductTitle.IsModified = False
        Me.txtProductTitle.IsSage = False
        Me.txtProductTitle.Location = New System.Drawing.Point(110, 20)
        Me.txtProductTitle.MultiLine = False
        Me.txtProductTitle.MultiLineSeperator = "ü"
        Me.txtProductTitle.Name = "txtProductTitle"
        Me.txtProductTitle.Padding = New System.Windows.Forms.Padding(1)
        Me.txtProductTitle.Password = False
        Me.txtProductTitle.ReadOnly = False
        Me.txtProductTitle.RecordName = "Part"
        Me.txtProductTitle.SelectionStart = CType(0, Object)
        Me.txtProductTitle.Size = New System.Drawing.Size(301, 26)
        Me.txtProductTitle.Svmc = 0
        Me.txtProductTitle.TabIndex = 28
        Me.txtProductTitle.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.txtProductTitle.Vmc = 1
        Me.txtProductTitle.WordWrap = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(5, 275)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(70, 13)
        Me.Label47.TabIndex = 24
        Me.Label47.Text = "Product Tags"
        '
        'lblProductTitle
        '
        Me.lblProductTitle.AutoSize = True
        Me.lblProductTitle.Location = New System.Drawing.Point(5, 25)
        Me.lblProductTitle.Name = "lblProductTitle"
        Me.lblProductTitle.Size = New System.Drawing.Size(67, 13)
        Me.lblProductTitle.TabIndex = 20
        Me.lblProductTitle.Text = "Product Title"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Location = New System.Drawing.Point(5, 55)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(52, 13)
        Me.lblCategory.TabIndex = 0
        Me.lblCategory.Text = "Category"
        '
        'lblSubCategory
        '
        Me.lblSubCategory.AutoSize = True
        Me.lblSubCategory.Location = New System.Drawing.Point(5, 85)
        Me.lblSubCategory.Name = "lblSubCategory"
        Me.lblSubCategory.Size = New System.Drawing.Size(41, 13)
        Me.lblSubCategory.TabIndex = 1
        Me.lblSubCategory.Text = "Vendor"
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Location = New System.Drawing.Point(5, 115)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(60, 13)
        Me.lblDescription.TabIndex = 2
        Me.lblDescription.Text = "Description"
        '
        'lblProductStatus
        '
        Me.lblProductStatus.AutoSize = True
        Me.lblProductStatus.Location = New System.Drawing.Point(5, 245)
        Me.lblProductStatus.Name = "lblProductStatus"
        Me.lblProductStatus.Size = New System.Drawing.Size(78, 13)
        Me.lblProductStatus.TabIndex = 7
        Me.lblProductStatus.Text = "Product Status"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.dmstxtImageUrl)
        Me.GroupBox9.Controls.Add(Me.pbImage)
        Me.GroupBox9.Controls.Add(Me.DmsImageUploadButton)
        Me.GroupBox9.Controls.Add(Me.lblImage)
        Me.GroupBox9.Location = New System.Drawing.Point(500, 106)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(352, 221)
        Me.GroupBox9.TabIndex = 20
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Image Upload"
        '
        'dmstxtImageUrl
        '
        Me.dmstxtImageUrl.AIPrompt = ""
        Me.dmstxtImageUrl.Amc = 110
        Me.dmstxtImageUrl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmstxtImageUrl.DmsDataControl = Nothing
        Me.dmstxtImageUrl.HintText = ""
        Me.dmstxtImageUrl.IsModified = False
        Me.dmstxtImageUrl.IsSage = False
        Me.dmstxtImageUrl.Location = New System.Drawing.Point(61, 179)
        Me.dmstxtImageUrl.MultiLine = False
        Me.dmstxtImageUrl.MultiLineSeperator = "ü"
        Me.dmstxtImageUrl.Name = "dmstxtImageUrl"
        Me.dmstxtImageUrl.Padding = New System.Windows.Forms.Padding(1)
        Me.dmstxtImageUrl.Password = False
        Me.dmstxtImageUrl.ReadOnly = True
        Me.dmstxtImageUrl.RecordName = "Part"
        Me.dmstxtImageUrl.SelectionStart = CType(0, Object)
        Me.dmstxtImageUrl.Size = New System.Drawing.Size(204, 36)
        Me.dmstxtImageUrl.Svmc = 0
        Me.dmstxtImageUrl.TabIndex = 34
        Me.dmstxtImageUrl.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.dmstxtImageUrl.Vmc = 9
        Me.dmstxtImageUrl.WordWrap = False
        '
        'pbImage
        '
        Me.pbImage.Location = New System.Drawing.Point(21, 18)
        Me.pbImage.Name = "pbImage"
        Me.pbImage.Size = New System.Drawing.Size(307, 147)
        Me.pbImage.TabIndex = 18
        Me.pbImage.TabStop = False
        '
        'DmsImageUploadButton
        '
        Me.DmsImageUploadButton.BackColor = System.Drawing.Color.White
        Me.DmsImageUploadButton.Location = New System.Drawing.Point(271, 182)
        Me.DmsImageUploadButton.Name = "DmsImageUploadButton"
        Me.DmsImageUploadButton.Size = New System.Drawing.Size(75, 23)
        Me.DmsImageUploadButton.TabIndex = 19
        Me.DmsImageUploadButton.Text = "Upload"
        Me.DmsImageUploadButton.UseVisualStyleBackColor = False
        '
        'lblImage
        '
        Me.lblImage.AutoSize = True
        Me.lblImage.Location = New System.Drawing.Point(18, 183)
        Me.lblImage.Name = "lblImage"
        Me.lblImage.Size = New System.Drawing.Size(37, 13)
        Me.lblImage.TabIndex = 3
        Me.lblImage.Text = "Image"
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Part Number"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = Nothing
        '
        'txtPartNo
        '
        Me.txtPartNo.AIPrompt = ""
        Me.txtPartNo.Amc = 1
        Me.txtPartNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartNo.Appearance.Options.UseFont = True
        Me.txtPartNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPartNo.DmsDataControl = Nothing
        Me.txtPartNo.HintText = ""
        Me.txtPartNo.IsModified = False
        Me.txtPartNo.IsSage = False
        Me.txtPartNo.Location = New System.Drawing.Point(120, 19)
        Me.txtPartNo.MultiLine = False
        Me.txtPartNo.MultiLineSeperator = "ü"
        Me.txtPartNo.Name = "txtPartNo"
        Me.txtPartNo.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPartNo.Password = False
        Me.txtPartNo.ReadOnly = False
        Me.txtPartNo.RecordName = "PartNo"
        Me.txtPartNo.SelectionStart = CType(0, Object)
        Me.txtPartNo.Size = New System.Drawing.Size(192, 24)
        Me.txtPartNo.Svmc = 0
        Me.txtPartNo.TabIndex = 1
        Me.txtPartNo.Type = DorleVo.DmsTextBox.DataType.dtStockNumber
        Me.txtPartNo.Vmc = 0
        Me.txtPartNo.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 51)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Part"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(328, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 5
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdate.Appearance.Options.UseBackColor = True
        Me.btnUpdate.Appearance.Options.UseBorderColor = True
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnUpdate.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.AppearanceHovered.Options.UseBackColor = True
        Me.btnUpdate.AppearanceHovered.Options.UseForeColor = True
        Me.btnUpdate.DefaultButton = True
        Me.btnUpdate.DmsDataControl = Nothing
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(496, 51)
        Me.btnUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Text = "Load"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSearch.Appearance.Options.UseBackColor = True
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.Appearance.Options.UseForeColor = True
        Me.btnSearch.DefaultButton = False
        Me.btnSearch.DmsDataControl = Nothing
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Location = New System.Drawing.Point(352, 19)
        Me.btnSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 7
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'BtnClearD
        '
        Me.BtnClearD.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnClearD.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnClearD.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnClearD.Appearance.Options.UseBackColor = True
        Me.BtnClearD.Appearance.Options.UseBorderColor = True
        Me.BtnClearD.Appearance.Options.UseForeColor = True
        Me.BtnClearD.Appearance.Options.UseTextOptions = True
        Me.BtnClearD.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnClearD.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.BtnClearD.AppearanceHovered.Options.UseBackColor = True
        Me.BtnClearD.AppearanceHovered.Options.UseForeColor = True
        Me.BtnClearD.DefaultButton = False
        Me.BtnClearD.DmsDataControl = Nothing
        Me.BtnClearD.Location = New System.Drawing.Point(406, 48)
        Me.BtnClearD.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnClearD.Name = "BtnClearD"
        Me.BtnClearD.Size = New System.Drawing.Size(43, 24)
        Me.BtnClearD.TabIndex = 34
        Me.BtnClearD.Text = "Clear"
        Me.BtnClearD.UseVisualStyleBackColor = False
        '
        'frmViewPart
        '
        Me.AcceptButton = Me.btnUpdate
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.txtPartNo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmViewPart.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmViewPart.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmViewPart"
        Me.Text = "Part Record [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtPartNo, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.btnUpdate, 0)
        Me.Controls.SetChildIndex(Me.btnSearch, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbGlobal.ResumeLayout(False)
        Me.tbGlobal.PerformLayout()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbDealer.ResumeLayout(False)
        Me.tbDealer.PerformLayout()
        CType(Me.grpMisc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMisc.ResumeLayout(False)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpAwning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAwning.ResumeLayout(False)
        Me.grpAwning.PerformLayout()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tbStock.ResumeLayout(False)
        Me.tbStock.PerformLayout()
        Me.tabLinks.ResumeLayout(False)
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.tbHistory.ResumeLayout(False)
        Me.tbAudit.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.tbShopify.ResumeLayout(False)
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.pbImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
