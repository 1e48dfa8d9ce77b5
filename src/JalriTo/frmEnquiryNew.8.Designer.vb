Partial Class frmEnquiryNew
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryNew))
        Dim XRDesignPanelListener1 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.CaptionImageOptions.SvgImage = CType(resources.GetObject("GroupControl1.CaptionImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.GroupControl1.Controls.Add(Me.lookupStage)
        Me.GroupControl1.Controls.Add(Me.DmsLabel28)
        Me.GroupControl1.Controls.Add(Me.DmsLookup1)
        Me.GroupControl1.Controls.Add(Me.DmsLabel27)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.txtEnquiryNo)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox3)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.txtSalesman)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox4)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.LkpEnquiryType)
        Me.GroupControl1.Controls.Add(Me.Label23)
        Me.GroupControl1.Controls.Add(Me.Label24)
        Me.GroupControl1.Controls.Add(Me.LkpEnquirySource)
        Me.GroupControl1.Controls.Add(Me.LkpEnquirySubSource)
        Me.GroupControl1.Location = New System.Drawing.Point(16, 48)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Size = New System.Drawing.Size(281, 341)
        Me.GroupControl1.TabIndex = 24
        Me.GroupControl1.Text = "Enquiry"
        '
        'lookupStage
        '
        Me.lookupStage.AllowCreate = False
        Me.lookupStage.Amc = 4
        Me.lookupStage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupStage.Appearance.Options.UseFont = True
        Me.lookupStage.CacheResults = True
        Me.lookupStage.DefaultValue = ""
        Me.lookupStage.Description = Nothing
        Me.lookupStage.DmsDataControl = Nothing
        Me.lookupStage.DmsRecordName = "Enquiry"
        Me.lookupStage.IsCompany = False
        Me.lookupStage.Location = New System.Drawing.Point(88, 299)
        Me.lookupStage.LookupAmc = "1"
        Me.lookupStage.LookupData = ""
        Me.lookupStage.LookupFileName = "PROFILE.TABLES"
        Me.lookupStage.LookupItemName = ""
        Me.lookupStage.Name = "lookupStage"
        Me.lookupStage.Size = New System.Drawing.Size(171, 24)
        Me.lookupStage.Svmc = 0
        Me.lookupStage.TabIndex = 21
        Me.lookupStage.Value = Nothing
        Me.lookupStage.Vmc = 5
        '
        'DmsLabel28
        '
        Me.DmsLabel28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel28.ImageAlign = Nothing
        Me.DmsLabel28.Location = New System.Drawing.Point(18, 299)
        Me.DmsLabel28.Name = "DmsLabel28"
        Me.DmsLabel28.Size = New System.Drawing.Size(28, 13)
        Me.DmsLabel28.TabIndex = 22
        Me.DmsLabel28.Text = "Stage"
        Me.DmsLabel28.TextAlign = "MiddleRight"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 4
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = True
        Me.DmsLookup1.DefaultValue = ""
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Enquiry"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(88, 269)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "DMS.SALES360.PIPELINES"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(171, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 19
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 4
        '
        'DmsLabel27
        '
        Me.DmsLabel27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel27.ImageAlign = Nothing
        Me.DmsLabel27.Location = New System.Drawing.Point(18, 269)
        Me.DmsLabel27.Name = "DmsLabel27"
        Me.DmsLabel27.Size = New System.Drawing.Size(36, 13)
        Me.DmsLabel27.TabIndex = 20
        Me.DmsLabel27.Text = "Pipeline"
        Me.DmsLabel27.TextAlign = "MiddleRight"
        '
        'GroupControl6
        '
        Me.GroupControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl6.Appearance.Options.UseBackColor = True
        Me.GroupControl6.Controls.Add(Me.DmsLabel1)
        Me.GroupControl6.Controls.Add(Me.tickReserved)
        Me.GroupControl6.Controls.Add(Me.DmsLabel26)
        Me.GroupControl6.Controls.Add(Me.tickOrder)
        Me.GroupControl6.Controls.Add(Me.DmsLabel25)
        Me.GroupControl6.Controls.Add(Me.tickAppraisal)
        Me.GroupControl6.Controls.Add(Me.DmsLabel24)
        Me.GroupControl6.Controls.Add(Me.DmsLabel23)
        Me.GroupControl6.Controls.Add(Me.tickDemo)
        Me.GroupControl6.Controls.Add(Me.tickPresentation)
        Me.GroupControl6.Location = New System.Drawing.Point(305, 602)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl6.Size = New System.Drawing.Size(1036, 69)
        Me.GroupControl6.TabIndex = 127
        Me.GroupControl6.Text = "Status"
        '
        'DmsLabel1
        '
        Me.DmsLabel1.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.DmsLabel1.Appearance.Options.UseFont = True
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(856, 26)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(99, 29)
        Me.DmsLabel1.TabIndex = 9
        Me.DmsLabel1.Text = "Reserved"
        Me.DmsLabel1.TextAlign = "MiddleRight"
        '
        'tickReserved
        '
        Me.tickReserved.ItemAppearance.Normal.BorderColor = System.Drawing.Color.Black
        Me.tickReserved.ItemAppearance.Normal.BorderThickness = 1.0!
        Me.tickReserved.Location = New System.Drawing.Point(817, 24)
        Me.tickReserved.Name = "tickReserved"
        Me.tickReserved.Size = New System.Drawing.Size(33, 33)
        Me.tickReserved.SizeMode = DevExpress.XtraEditors.SvgImageSizeMode.Squeeze
        Me.tickReserved.SvgImage = CType(resources.GetObject("tickReserved.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.tickReserved.TabIndex = 8
        Me.tickReserved.Text = "SvgImageBox3"
        '
        'DmsLabel26
        '
        Me.DmsLabel26.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.DmsLabel26.Appearance.Options.UseFont = True
        Me.DmsLabel26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel26.ImageAlign = Nothing
        Me.DmsLabel26.Location = New System.Drawing.Point(686, 26)
        Me.DmsLabel26.Name = "DmsLabel26"
        Me.DmsLabel26.Size = New System.Drawing.Size(61, 29)
        Me.DmsLabel26.TabIndex = 7
        Me.DmsLabel26.Text = "Order"
        Me.DmsLabel26.TextAlign = "MiddleRight"
        '
        'tickOrder
        '
        Me.tickOrder.ItemAppearance.Normal.BorderColor = System.Drawing.Color.Black
        Me.tickOrder.ItemAppearance.Normal.BorderThickness = 1.0!
        Me.tickOrder.Location = New System.Drawing.Point(647, 24)
        Me.tickOrder.Name = "tickOrder"
        Me.tickOrder.Size = New System.Drawing.Size(33, 33)
        Me.tickOrder.SizeMode = DevExpress.XtraEditors.SvgImageSizeMode.Squeeze
        Me.tickOrder.SvgImage = CType(resources.GetObject("tickOrder.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.tickOrder.TabIndex = 6
        Me.tickOrder.Text = "SvgImageBox3"
        '
        'DmsLabel25
        '
        Me.DmsLabel25.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.DmsLabel25.Appearance.Options.UseFont = True
        Me.DmsLabel25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel25.ImageAlign = Nothing
        Me.DmsLabel25.Location = New System.Drawing.Point(460, 28)
        Me.DmsLabel25.Name = "DmsLabel25"
        Me.DmsLabel25.Size = New System.Drawing.Size(131, 29)
        Me.DmsLabel25.TabIndex = 5
        Me.DmsLabel25.Text = "PX Appraisal"
        Me.DmsLabel25.TextAlign = "MiddleRight"
        '
        'tickAppraisal
        '
        Me.tickAppraisal.ItemAppearance.Normal.BorderColor = System.Drawing.Color.Black
        Me.tickAppraisal.ItemAppearance.Normal.BorderThickness = 1.0!
        Me.tickAppraisal.Location = New System.Drawing.Point(421, 26)
        Me.tickAppraisal.Name = "tickAppraisal"
        Me.tickAppraisal.Size = New System.Drawing.Size(33, 33)
        Me.tickAppraisal.SizeMode = DevExpress.XtraEditors.SvgImageSizeMode.Squeeze
        Me.tickAppraisal.SvgImage = CType(resources.GetObject("tickAppraisal.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.tickAppraisal.TabIndex = 4
        Me.tickAppraisal.Text = "SvgImageBox2"
        '
        'DmsLabel24
        '
        Me.DmsLabel24.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.DmsLabel24.Appearance.Options.UseFont = True
        Me.DmsLabel24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel24.ImageAlign = Nothing
        Me.DmsLabel24.Location = New System.Drawing.Point(288, 30)
        Me.DmsLabel24.Name = "DmsLabel24"
        Me.DmsLabel24.Size = New System.Drawing.Size(62, 29)
        Me.DmsLabel24.TabIndex = 3
        Me.DmsLabel24.Text = "Demo"
        Me.DmsLabel24.TextAlign = "MiddleRight"
        '
        'DmsLabel23
        '
        Me.DmsLabel23.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.DmsLabel23.Appearance.Options.UseFont = True
        Me.DmsLabel23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel23.ImageAlign = Nothing
        Me.DmsLabel23.Location = New System.Drawing.Point(46, 30)
        Me.DmsLabel23.Name = "DmsLabel23"
        Me.DmsLabel23.Size = New System.Drawing.Size(132, 29)
        Me.DmsLabel23.TabIndex = 2
        Me.DmsLabel23.Text = "Presentation"
        Me.DmsLabel23.TextAlign = "MiddleRight"
        '
        'tickDemo
        '
        Me.tickDemo.ItemAppearance.Normal.BorderColor = System.Drawing.Color.Black
        Me.tickDemo.ItemAppearance.Normal.BorderThickness = 1.0!
        Me.tickDemo.Location = New System.Drawing.Point(248, 28)
        Me.tickDemo.Name = "tickDemo"
        Me.tickDemo.Size = New System.Drawing.Size(33, 33)
        Me.tickDemo.SizeMode = DevExpress.XtraEditors.SvgImageSizeMode.Squeeze
        Me.tickDemo.SvgImage = CType(resources.GetObject("tickDemo.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.tickDemo.TabIndex = 1
        Me.tickDemo.Text = "SvgImageBox1"
        '
        'tickPresentation
        '
        Me.tickPresentation.ItemAppearance.Normal.BorderColor = System.Drawing.Color.Black
        Me.tickPresentation.ItemAppearance.Normal.BorderThickness = 1.0!
        Me.tickPresentation.Location = New System.Drawing.Point(6, 26)
        Me.tickPresentation.Name = "tickPresentation"
        Me.tickPresentation.Size = New System.Drawing.Size(33, 33)
        Me.tickPresentation.SizeMode = DevExpress.XtraEditors.SvgImageSizeMode.Squeeze
        Me.tickPresentation.SvgImage = CType(resources.GetObject("tickPresentation.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.tickPresentation.TabIndex = 0
        Me.tickPresentation.Text = "SvgImageBox1"
        '
        'ReportDesigner1
        '
        Me.ReportDesigner1.ContainerControl = Nothing
        XRDesignPanelListener1.DesignControl = Me.XrDesignBarManager1
        Me.ReportDesigner1.DesignPanelListeners.AddRange(New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener() {XRDesignPanelListener1})
        Me.ReportDesigner1.Form = Me
        '
        'EnquiryHistoryDataSourceBindingSource
        '
        Me.EnquiryHistoryDataSourceBindingSource.DataSource = GetType(EnquiryHistoryDataSource)
        '
        'LinearScaleMarkerComponent1
        '
        Me.LinearScaleMarkerComponent1.LinearScale = Me.LinearScaleComponent1
        Me.LinearScaleMarkerComponent1.Name = "linearGauge11_Marker1"
        Me.LinearScaleMarkerComponent1.ZOrder = -150
        '
        'LabelComponent2
        '
        Me.LabelComponent2.AppearanceText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Black")
        Me.LabelComponent2.Name = "linearGauge11_Label2"
        Me.LabelComponent2.Text = "linearGauge11_Label2"
        Me.LabelComponent2.ZOrder = -1001
        '
        'btnMot
        '
        Me.btnMot.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMot.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMot.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMot.Appearance.Options.UseBackColor = True
        Me.btnMot.Appearance.Options.UseBorderColor = True
        Me.btnMot.Appearance.Options.UseForeColor = True
        Me.btnMot.Appearance.Options.UseTextOptions = True
        Me.btnMot.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMot.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnMot.AppearanceHovered.Options.UseBackColor = True
        Me.btnMot.AppearanceHovered.Options.UseForeColor = True
        Me.btnMot.DefaultButton = False
        Me.btnMot.DmsDataControl = Nothing
        Me.btnMot.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnMot.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.btnMot.Location = New System.Drawing.Point(227, 171)
        Me.btnMot.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMot.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMot.Name = "btnMot"
        Me.btnMot.Size = New System.Drawing.Size(34, 23)
        Me.btnMot.TabIndex = 138
        Me.btnMot.UseVisualStyleBackColor = False
        '
        'frmEnquiryNew
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 693)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.pnlPxQuick)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.RibbonControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IconOptions.Icon = CType(resources.GetObject("frmEnquiryNew.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmEnquiryNew.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmEnquiryNew"
        Me.Text = "Sales Enquiry (New) [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.barDockControlTop, 0)
        Me.Controls.SetChildIndex(Me.barDockControlBottom, 0)
        Me.Controls.SetChildIndex(Me.barDockControlRight, 0)
        Me.Controls.SetChildIndex(Me.barDockControlLeft, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl2, 0)
        Me.Controls.SetChildIndex(Me.TabControl2, 0)
        Me.Controls.SetChildIndex(Me.GroupControl2, 0)
        Me.Controls.SetChildIndex(Me.pnlPxQuick, 0)
        Me.Controls.SetChildIndex(Me.GroupControl6, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.XrDesignBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecentlyUsedItemsComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesignRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridEnquiryHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_method, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_activitydate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_followupDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_nextAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_demo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_px, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_offer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_financeOffer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_order, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_financeSold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_delivery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_lost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_details, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.tbHistory.ResumeLayout(False)
        Me.tabCustomer.ResumeLayout(False)
        Me.tabCustomer.PerformLayout()
        Me.tabVehicleRequired.ResumeLayout(False)
        Me.tabVehicleRequired.PerformLayout()
        CType(Me.imgVehicles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPx.ResumeLayout(False)
        Me.tabPx.PerformLayout()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl1.ResumeLayout(False)
        Me.DmsGroupControl1.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpFinance.ResumeLayout(False)
        Me.tbpFinance.PerformLayout()
        Me.tabInformation.ResumeLayout(False)
        Me.tabInformation.PerformLayout()
        CType(Me.cbMotability.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCallHistory.ResumeLayout(False)
        Me.TabNotes.ResumeLayout(False)
        Me.TabNotes.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.RibbonControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlPxQuick, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.grpBuyerIntentScore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBuyerIntentScore.ResumeLayout(False)
        Me.gaugeIntent.ResumeLayout(False)
        Me.gaugeIntent.PerformLayout()
        CType(Me.linearGauge11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinearScaleMarkerComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinearScaleComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.tickReserved, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tickOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tickAppraisal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tickDemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tickPresentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDesigner1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnquiryHistoryDataSourceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinearScaleMarkerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
