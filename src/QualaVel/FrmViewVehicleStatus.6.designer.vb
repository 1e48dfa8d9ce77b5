Partial Class FrmViewVehicleStatus
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmViewVehicleStatus))
        Me.txtSiv.ReadOnly = False
        Me.txtSiv.RecordName = "Vehicle"
        Me.txtSiv.SelectionStart = 0
        Me.txtSiv.Size = New System.Drawing.Size(80, 23)
        Me.txtSiv.Svmc = 0
        Me.txtSiv.TabIndex = 10
        Me.txtSiv.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.txtSiv.Visible = False
        Me.txtSiv.Vmc = 0
        Me.txtSiv.WordWrap = False
        Me.Label15.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Appearance.Options.UseFont = True
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(79, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 18)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Sale Price"
        Me.Label15.TextAlign = "MiddleLeft"
        Me.txtSalePrice.AIPrompt = ""
        Me.txtSalePrice.Amc = 30
        Me.txtSalePrice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalePrice.Appearance.Options.UseFont = True
        Me.txtSalePrice.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSalePrice.DmsDataControl = Nothing
        Me.txtSalePrice.HintText = ""
        Me.txtSalePrice.IsModified = False
        Me.txtSalePrice.IsSage = False
        Me.txtSalePrice.Location = New System.Drawing.Point(175, 40)
        Me.txtSalePrice.MultiLine = False
        Me.txtSalePrice.MultiLineSeperator = "ü"
        Me.txtSalePrice.Name = "txtSalePrice"
        Me.txtSalePrice.Padding = New System.Windows.Forms.Padding(1)
        Me.txtSalePrice.Password = False
        Me.txtSalePrice.ReadOnly = False
        Me.txtSalePrice.RecordName = "Vehicle"
        Me.txtSalePrice.SelectionStart = 0
        Me.txtSalePrice.Size = New System.Drawing.Size(103, 24)
        Me.txtSalePrice.Svmc = 0
        Me.txtSalePrice.TabIndex = 9
        Me.txtSalePrice.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.txtSalePrice.Vmc = 0
        Me.txtSalePrice.WordWrap = False
        Me.Label25.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Appearance.Options.UseFont = True
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(117, 81)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 18)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "SIV"
        Me.Label25.TextAlign = "MiddleLeft"
        Me.Label25.Visible = False
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(203, 81)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 41
        Me.DmsButton1.Text = "Details"
        Me.DmsButton1.UseVisualStyleBackColor = False
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.grpVehicle)
        Me.PanelControl2.Controls.Add(Me.GroupBox3)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(5, 133)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1547, 783)
        Me.PanelControl2.TabIndex = 44
        Me.grpVehicle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpVehicle.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.grpVehicle.Appearance.Options.UseBackColor = True
        Me.grpVehicle.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpVehicle.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.grpVehicle.AppearanceCaption.Options.UseFont = True
        Me.grpVehicle.AppearanceCaption.Options.UseForeColor = True
        Me.grpVehicle.Controls.Add(Me.TabControlMain)
        Me.grpVehicle.Location = New System.Drawing.Point(392, 6)
        Me.grpVehicle.Name = "grpVehicle"
        Me.grpVehicle.Padding = New System.Windows.Forms.Padding(2)
        Me.grpVehicle.Size = New System.Drawing.Size(1143, 774)
        Me.grpVehicle.TabIndex = 45
        Me.grpVehicle.Text = "Vehicle"
        Me.RibbonPageGroup24.Name = "RibbonPageGroup24"
        Me.RibbonPageGroup24.Text = "RibbonPageGroup24"
        Me.RibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup24})
        Me.RibbonPage7.ImageOptions.Image = CType(resources.GetObject("RibbonPage7.ImageOptions.Image"), System.Drawing.Image)
        Me.RibbonPage7.Name = "RibbonPage7"
        Me.RibbonPage7.Text = "Park Exchange"
        Me.BarButtonItem5.Caption = "Close"
        Me.BarButtonItem5.Id = 61
        Me.BarButtonItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.ClientSize = New System.Drawing.Size(1552, 938)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("FrmViewVehicleStatus.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("FrmViewVehicleStatus.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "FrmViewVehicleStatus"
        Me.Text = "qq [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.PanelControl2, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlMain.ResumeLayout(False)
        Me.TabPurchaseStatus.ResumeLayout(False)
        Me.TabPurchaseStatus.PerformLayout()
        CType(Me.GroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabDetails.ResumeLayout(False)
        Me.TabDetails.PerformLayout()
        CType(Me.DmsCheckBox26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSalesStatus.ResumeLayout(False)
        Me.TabSalesStatus.PerformLayout()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl1.ResumeLayout(False)
        Me.DmsGroupControl1.PerformLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDebtors.ResumeLayout(False)
        Me.TabDebtors.PerformLayout()
        CType(Me.grpReceiptsSubsidies, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpReceiptsSubsidies.ResumeLayout(False)
        Me.TabPdiPrep.ResumeLayout(False)
        Me.TabPdiPrep.PerformLayout()
        CType(Me.GroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPxDetails.ResumeLayout(False)
        Me.TabPxDetails.PerformLayout()
        CType(Me.DmsGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl2.ResumeLayout(False)
        CType(Me.txPxSettlementContrad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPxEstimatedFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabProvenance.ResumeLayout(False)
        Me.TabProvenance.PerformLayout()
        Me.tabManufacturerWarranty.ResumeLayout(False)
        Me.tabManufacturerWarranty.PerformLayout()
        Me.TabDetails2.ResumeLayout(False)
        Me.TabDetails2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.grpVehicle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpVehicle.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
