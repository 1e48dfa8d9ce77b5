<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEnquiryCustomerContact
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryCustomerContact))
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.chkLostSale = New DorleVo.DmsCheckBox()
        Me.chkColdCall = New System.Windows.Forms.RadioButton()
        Me.chkOrderTaken = New DorleVo.DmsCheckBox()
        Me.chkNewEnquiry = New System.Windows.Forms.RadioButton()
        Me.chkPxAppraisal = New DorleVo.DmsCheckBox()
        Me.chkFollowUp = New System.Windows.Forms.RadioButton()
        Me.chkDemoDrive = New DorleVo.DmsCheckBox()
        Me.chkUsedEnquiry = New System.Windows.Forms.RadioButton()
        Me.chkProductPresentation = New DorleVo.DmsCheckBox()
        Me.chkNote = New System.Windows.Forms.RadioButton()
        Me.txtLostSaleType = New DorleVo.DmsLookup()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.chkVehicleDelivered = New DorleVo.DmsCheckBox()
        Me.chkOffer = New DorleVo.DmsCheckBox()
        Me.chkFinanceSold = New DorleVo.DmsCheckBox()
        Me.chkFinanceOfferMade = New DorleVo.DmsCheckBox()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnTelephone = New DevExpress.XtraBars.BarCheckItem()
        Me.btnVisis = New DevExpress.XtraBars.BarCheckItem()
        Me.btnEmail = New DevExpress.XtraBars.BarCheckItem()
        Me.btnSMS = New DevExpress.XtraBars.BarCheckItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.chkAddFollowup = New DorleVo.DmsCheckBox()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkLostSale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOrderTaken.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPxAppraisal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDemoDrive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProductPresentation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVehicleDelivered.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOffer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFinanceSold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFinanceOfferMade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAddFollowup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "")
        Me.imgIcons.Images.SetKeyName(2, "")
        Me.imgIcons.Images.SetKeyName(3, "")
        Me.imgIcons.Images.SetKeyName(4, "")
        Me.imgIcons.Images.SetKeyName(5, "")
        Me.imgIcons.Images.SetKeyName(6, "")
        Me.imgIcons.Images.SetKeyName(7, "")
        Me.imgIcons.Images.SetKeyName(8, "")
        Me.imgIcons.Images.SetKeyName(9, "")
        Me.imgIcons.Images.SetKeyName(10, "")
        Me.imgIcons.Images.SetKeyName(11, "")
        Me.imgIcons.Images.SetKeyName(12, "")
        Me.imgIcons.Images.SetKeyName(13, "")
        Me.imgIcons.Images.SetKeyName(14, "")
        Me.imgIcons.Images.SetKeyName(15, "")
        Me.imgIcons.Images.SetKeyName(16, "")
        Me.imgIcons.Images.SetKeyName(17, "")
        Me.imgIcons.Images.SetKeyName(18, "")
        Me.imgIcons.Images.SetKeyName(19, "")
        Me.imgIcons.Images.SetKeyName(20, "")
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.chkLostSale)
        Me.GroupControl1.Controls.Add(Me.chkColdCall)
        Me.GroupControl1.Controls.Add(Me.chkOrderTaken)
        Me.GroupControl1.Controls.Add(Me.chkNewEnquiry)
        Me.GroupControl1.Controls.Add(Me.chkPxAppraisal)
        Me.GroupControl1.Controls.Add(Me.chkFollowUp)
        Me.GroupControl1.Controls.Add(Me.chkDemoDrive)
        Me.GroupControl1.Controls.Add(Me.chkUsedEnquiry)
        Me.GroupControl1.Controls.Add(Me.chkProductPresentation)
        Me.GroupControl1.Controls.Add(Me.chkNote)
        Me.GroupControl1.Controls.Add(Me.txtLostSaleType)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupControl1.Controls.Add(Me.chkVehicleDelivered)
        Me.GroupControl1.Controls.Add(Me.chkOffer)
        Me.GroupControl1.Controls.Add(Me.chkFinanceSold)
        Me.GroupControl1.Controls.Add(Me.chkFinanceOfferMade)
        Me.GroupControl1.Location = New System.Drawing.Point(26, 304)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Size = New System.Drawing.Size(778, 162)
        Me.GroupControl1.TabIndex = 41
        Me.GroupControl1.Text = "Statistics"
        '
        'chkLostSale
        '
        Me.chkLostSale.Amc = 8
        Me.chkLostSale.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkLostSale.DmsDataControl = Nothing
        Me.chkLostSale.enabled = True
        Me.chkLostSale.FlatStyle = "Flat"
        Me.chkLostSale.Location = New System.Drawing.Point(422, 129)
        Me.chkLostSale.Name = "chkLostSale"
        Me.chkLostSale.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLostSale.Properties.Appearance.Options.UseFont = True
        Me.chkLostSale.Properties.Caption = "Lost Sale"
        Me.chkLostSale.RecordName = "Contact"
        Me.chkLostSale.Size = New System.Drawing.Size(73, 19)
        Me.chkLostSale.Svmc = 0
        Me.chkLostSale.TabIndex = 34
        Me.chkLostSale.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkLostSale.TextImageRelation = Nothing
        Me.chkLostSale.UseVisualStyleBackColor = False
        Me.chkLostSale.Vmc = 4
        '
        'chkColdCall
        '
        Me.chkColdCall.Location = New System.Drawing.Point(14, 25)
        Me.chkColdCall.Name = "chkColdCall"
        Me.chkColdCall.Size = New System.Drawing.Size(104, 24)
        Me.chkColdCall.TabIndex = 5
        Me.chkColdCall.Text = "Cold Call"
        '
        'chkOrderTaken
        '
        Me.chkOrderTaken.Amc = 8
        Me.chkOrderTaken.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkOrderTaken.DmsDataControl = Nothing
        Me.chkOrderTaken.enabled = True
        Me.chkOrderTaken.FlatStyle = "Flat"
        Me.chkOrderTaken.Location = New System.Drawing.Point(422, 69)
        Me.chkOrderTaken.Name = "chkOrderTaken"
        Me.chkOrderTaken.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOrderTaken.Properties.Appearance.Options.UseFont = True
        Me.chkOrderTaken.Properties.Caption = "Order Taken"
        Me.chkOrderTaken.RecordName = "Contact"
        Me.chkOrderTaken.Size = New System.Drawing.Size(180, 19)
        Me.chkOrderTaken.Svmc = 0
        Me.chkOrderTaken.TabIndex = 36
        Me.chkOrderTaken.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkOrderTaken.TextImageRelation = Nothing
        Me.chkOrderTaken.UseVisualStyleBackColor = False
        Me.chkOrderTaken.Vmc = 6
        '
        'chkNewEnquiry
        '
        Me.chkNewEnquiry.Checked = True
        Me.chkNewEnquiry.Location = New System.Drawing.Point(14, 49)
        Me.chkNewEnquiry.Name = "chkNewEnquiry"
        Me.chkNewEnquiry.Size = New System.Drawing.Size(135, 24)
        Me.chkNewEnquiry.TabIndex = 4
        Me.chkNewEnquiry.TabStop = True
        Me.chkNewEnquiry.Text = "Enquiry - New Vehicle"
        '
        'chkPxAppraisal
        '
        Me.chkPxAppraisal.Amc = 8
        Me.chkPxAppraisal.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkPxAppraisal.DmsDataControl = Nothing
        Me.chkPxAppraisal.enabled = True
        Me.chkPxAppraisal.FlatStyle = "Flat"
        Me.chkPxAppraisal.Location = New System.Drawing.Point(203, 49)
        Me.chkPxAppraisal.Name = "chkPxAppraisal"
        Me.chkPxAppraisal.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPxAppraisal.Properties.Appearance.Options.UseFont = True
        Me.chkPxAppraisal.Properties.Caption = "PX Appraisal"
        Me.chkPxAppraisal.RecordName = "Contact"
        Me.chkPxAppraisal.Size = New System.Drawing.Size(180, 19)
        Me.chkPxAppraisal.Svmc = 0
        Me.chkPxAppraisal.TabIndex = 35
        Me.chkPxAppraisal.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkPxAppraisal.TextImageRelation = Nothing
        Me.chkPxAppraisal.UseVisualStyleBackColor = False
        Me.chkPxAppraisal.Vmc = 5
        '
        'chkFollowUp
        '
        Me.chkFollowUp.Location = New System.Drawing.Point(14, 97)
        Me.chkFollowUp.Name = "chkFollowUp"
        Me.chkFollowUp.Size = New System.Drawing.Size(104, 24)
        Me.chkFollowUp.TabIndex = 6
        Me.chkFollowUp.Text = "Follow Up"
        '
        'chkDemoDrive
        '
        Me.chkDemoDrive.Amc = 8
        Me.chkDemoDrive.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkDemoDrive.DmsDataControl = Nothing
        Me.chkDemoDrive.enabled = True
        Me.chkDemoDrive.FlatStyle = "Flat"
        Me.chkDemoDrive.Location = New System.Drawing.Point(203, 69)
        Me.chkDemoDrive.Name = "chkDemoDrive"
        Me.chkDemoDrive.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDemoDrive.Properties.Appearance.Options.UseFont = True
        Me.chkDemoDrive.Properties.Caption = "Demonstration Drive"
        Me.chkDemoDrive.RecordName = "Contact"
        Me.chkDemoDrive.Size = New System.Drawing.Size(180, 19)
        Me.chkDemoDrive.Svmc = 0
        Me.chkDemoDrive.TabIndex = 34
        Me.chkDemoDrive.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkDemoDrive.TextImageRelation = Nothing
        Me.chkDemoDrive.UseVisualStyleBackColor = False
        Me.chkDemoDrive.Vmc = 3
        '
        'chkUsedEnquiry
        '
        Me.chkUsedEnquiry.Location = New System.Drawing.Point(14, 73)
        Me.chkUsedEnquiry.Name = "chkUsedEnquiry"
        Me.chkUsedEnquiry.Size = New System.Drawing.Size(180, 24)
        Me.chkUsedEnquiry.TabIndex = 10
        Me.chkUsedEnquiry.Text = "Enquiry - Used Vehicle"
        '
        'chkProductPresentation
        '
        Me.chkProductPresentation.Amc = 8
        Me.chkProductPresentation.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkProductPresentation.DmsDataControl = Nothing
        Me.chkProductPresentation.enabled = True
        Me.chkProductPresentation.FlatStyle = "Flat"
        Me.chkProductPresentation.Location = New System.Drawing.Point(203, 29)
        Me.chkProductPresentation.Name = "chkProductPresentation"
        Me.chkProductPresentation.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProductPresentation.Properties.Appearance.Options.UseFont = True
        Me.chkProductPresentation.Properties.Caption = "Product Presentation Given"
        Me.chkProductPresentation.RecordName = "Contact"
        Me.chkProductPresentation.Size = New System.Drawing.Size(180, 19)
        Me.chkProductPresentation.Svmc = 0
        Me.chkProductPresentation.TabIndex = 18
        Me.chkProductPresentation.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkProductPresentation.TextImageRelation = Nothing
        Me.chkProductPresentation.UseVisualStyleBackColor = False
        Me.chkProductPresentation.Vmc = 2
        '
        'chkNote
        '
        Me.chkNote.Location = New System.Drawing.Point(14, 121)
        Me.chkNote.Name = "chkNote"
        Me.chkNote.Size = New System.Drawing.Size(104, 24)
        Me.chkNote.TabIndex = 12
        Me.chkNote.Text = "Note"
        '
        'txtLostSaleType
        '
        Me.txtLostSaleType.AllowCreate = False
        Me.txtLostSaleType.Amc = 14
        Me.txtLostSaleType.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLostSaleType.Appearance.Options.UseFont = True
        Me.txtLostSaleType.CacheResults = False
        Me.txtLostSaleType.DefaultValue = Nothing
        Me.txtLostSaleType.Description = Nothing
        Me.txtLostSaleType.DmsDataControl = Nothing
        Me.txtLostSaleType.DmsRecordName = "Contact"
        Me.txtLostSaleType.IsCompany = False
        Me.txtLostSaleType.Location = New System.Drawing.Point(508, 128)
        Me.txtLostSaleType.LookupAmc = "1"
        Me.txtLostSaleType.LookupData = ""
        Me.txtLostSaleType.LookupFileName = "PROFILE.TABLES"
        Me.txtLostSaleType.LookupItemName = "CUSTOMER.LOST.SALE.TYPES"
        Me.txtLostSaleType.Name = "txtLostSaleType"
        Me.txtLostSaleType.Size = New System.Drawing.Size(166, 24)
        Me.txtLostSaleType.Svmc = 0
        Me.txtLostSaleType.TabIndex = 11
        Me.txtLostSaleType.Value = Nothing
        Me.txtLostSaleType.Visible = False
        Me.txtLostSaleType.Vmc = 0
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 8
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(203, 89)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Appointment"
        Me.DmsCheckBox1.RecordName = "Contact"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(180, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 13
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Visible = False
        Me.DmsCheckBox1.Vmc = 7
        '
        'chkVehicleDelivered
        '
        Me.chkVehicleDelivered.Amc = 8
        Me.chkVehicleDelivered.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkVehicleDelivered.DmsDataControl = Nothing
        Me.chkVehicleDelivered.enabled = True
        Me.chkVehicleDelivered.FlatStyle = "Flat"
        Me.chkVehicleDelivered.Location = New System.Drawing.Point(422, 109)
        Me.chkVehicleDelivered.Name = "chkVehicleDelivered"
        Me.chkVehicleDelivered.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVehicleDelivered.Properties.Appearance.Options.UseFont = True
        Me.chkVehicleDelivered.Properties.Caption = "Vehicle Delivered"
        Me.chkVehicleDelivered.RecordName = "Contact"
        Me.chkVehicleDelivered.Size = New System.Drawing.Size(144, 19)
        Me.chkVehicleDelivered.Svmc = 0
        Me.chkVehicleDelivered.TabIndex = 17
        Me.chkVehicleDelivered.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkVehicleDelivered.TextImageRelation = Nothing
        Me.chkVehicleDelivered.UseVisualStyleBackColor = False
        Me.chkVehicleDelivered.Vmc = 11
        '
        'chkOffer
        '
        Me.chkOffer.Amc = 8
        Me.chkOffer.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkOffer.DmsDataControl = Nothing
        Me.chkOffer.enabled = True
        Me.chkOffer.FlatStyle = "Flat"
        Me.chkOffer.Location = New System.Drawing.Point(422, 29)
        Me.chkOffer.Name = "chkOffer"
        Me.chkOffer.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOffer.Properties.Appearance.Options.UseFont = True
        Me.chkOffer.Properties.Caption = "Offer Made"
        Me.chkOffer.RecordName = "Contact"
        Me.chkOffer.Size = New System.Drawing.Size(104, 19)
        Me.chkOffer.Svmc = 0
        Me.chkOffer.TabIndex = 14
        Me.chkOffer.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkOffer.TextImageRelation = Nothing
        Me.chkOffer.UseVisualStyleBackColor = False
        Me.chkOffer.Vmc = 8
        '
        'chkFinanceSold
        '
        Me.chkFinanceSold.Amc = 8
        Me.chkFinanceSold.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkFinanceSold.DmsDataControl = Nothing
        Me.chkFinanceSold.enabled = True
        Me.chkFinanceSold.FlatStyle = "Flat"
        Me.chkFinanceSold.Location = New System.Drawing.Point(422, 89)
        Me.chkFinanceSold.Name = "chkFinanceSold"
        Me.chkFinanceSold.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFinanceSold.Properties.Appearance.Options.UseFont = True
        Me.chkFinanceSold.Properties.Caption = "Finance Sold"
        Me.chkFinanceSold.RecordName = "Contact"
        Me.chkFinanceSold.Size = New System.Drawing.Size(144, 19)
        Me.chkFinanceSold.Svmc = 0
        Me.chkFinanceSold.TabIndex = 16
        Me.chkFinanceSold.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkFinanceSold.TextImageRelation = Nothing
        Me.chkFinanceSold.UseVisualStyleBackColor = False
        Me.chkFinanceSold.Vmc = 10
        '
        'chkFinanceOfferMade
        '
        Me.chkFinanceOfferMade.Amc = 8
        Me.chkFinanceOfferMade.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkFinanceOfferMade.DmsDataControl = Nothing
        Me.chkFinanceOfferMade.enabled = True
        Me.chkFinanceOfferMade.FlatStyle = "Flat"
        Me.chkFinanceOfferMade.Location = New System.Drawing.Point(422, 49)
        Me.chkFinanceOfferMade.Name = "chkFinanceOfferMade"
        Me.chkFinanceOfferMade.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFinanceOfferMade.Properties.Appearance.Options.UseFont = True
        Me.chkFinanceOfferMade.Properties.Caption = "Finance Offer Made"
        Me.chkFinanceOfferMade.RecordName = "Contact"
        Me.chkFinanceOfferMade.Size = New System.Drawing.Size(144, 19)
        Me.chkFinanceOfferMade.Svmc = 0
        Me.chkFinanceOfferMade.TabIndex = 15
        Me.chkFinanceOfferMade.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkFinanceOfferMade.TextImageRelation = Nothing
        Me.chkFinanceOfferMade.UseVisualStyleBackColor = False
        Me.chkFinanceOfferMade.Vmc = 9
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 2
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.CacheResults = True
        Me.DmsLookup3.DefaultValue = "1"
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Contact"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(110, 123)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "CUSTOMER.CONTACT.TYPES"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(198, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 36
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(110, 160)
        Me.DmsTextBox1.MultiLine = True
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Contact"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(694, 138)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 37
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Char
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(26, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Notes"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(26, 123)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Contact Type"
        Me.Label1.TextAlign = Nothing
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(729, 493)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 42
        Me.DmsButton1.Text = "Save"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AllowMinimizeRibbon = False
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnTelephone, Me.btnVisis, Me.btnEmail, Me.btnSMS})
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 7
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.[Show]
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(842, 114)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnTelephone
        '
        Me.btnTelephone.BindableChecked = True
        Me.btnTelephone.Caption = "Telephone"
        Me.btnTelephone.Checked = True
        Me.btnTelephone.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Radio
        Me.btnTelephone.Id = 3
        Me.btnTelephone.ImageOptions.Image = CType(resources.GetObject("btnTelephone.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTelephone.ImageOptions.LargeImage = CType(resources.GetObject("btnTelephone.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnTelephone.Name = "btnTelephone"
        '
        'btnVisis
        '
        Me.btnVisis.Caption = "Visit"
        Me.btnVisis.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Radio
        Me.btnVisis.Id = 4
        Me.btnVisis.ImageOptions.Image = CType(resources.GetObject("btnVisis.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVisis.ImageOptions.LargeImage = CType(resources.GetObject("btnVisis.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVisis.Name = "btnVisis"
        '
        'btnEmail
        '
        Me.btnEmail.Caption = "Email"
        Me.btnEmail.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Radio
        Me.btnEmail.Id = 5
        Me.btnEmail.ImageOptions.Image = CType(resources.GetObject("btnEmail.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEmail.ImageOptions.LargeImage = CType(resources.GetObject("btnEmail.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnEmail.Name = "btnEmail"
        '
        'btnSMS
        '
        Me.btnSMS.Caption = "SMS"
        Me.btnSMS.CheckStyle = DevExpress.XtraBars.BarCheckStyles.Radio
        Me.btnSMS.Id = 6
        Me.btnSMS.ImageOptions.Image = CType(resources.GetObject("btnSMS.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSMS.ImageOptions.LargeImage = CType(resources.GetObject("btnSMS.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSMS.Name = "btnSMS"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnTelephone)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnVisis)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnEmail)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSMS)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Contact Method"
        '
        'chkAddFollowup
        '
        Me.chkAddFollowup.Amc = 1
        Me.chkAddFollowup.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.chkAddFollowup.DmsDataControl = Nothing
        Me.chkAddFollowup.enabled = True
        Me.chkAddFollowup.FlatStyle = Nothing
        Me.chkAddFollowup.Location = New System.Drawing.Point(532, 495)
        Me.chkAddFollowup.MenuManager = Me.RibbonControl1
        Me.chkAddFollowup.Name = "chkAddFollowup"
        Me.chkAddFollowup.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddFollowup.Properties.Appearance.Options.UseFont = True
        Me.chkAddFollowup.Properties.Caption = "Follow Up?"
        Me.chkAddFollowup.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAddFollowup.RecordName = "FollowUp"
        Me.chkAddFollowup.Size = New System.Drawing.Size(172, 19)
        Me.chkAddFollowup.Svmc = 0
        Me.chkAddFollowup.TabIndex = 43
        Me.chkAddFollowup.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkAddFollowup.TextImageRelation = Nothing
        Me.chkAddFollowup.UseVisualStyleBackColor = False
        Me.chkAddFollowup.Vmc = 0
        '
        'frmEnquiryCustomerContact
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(847, 558)
        Me.Controls.Add(Me.chkAddFollowup)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.DmsLookup3)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmEnquiryCustomerContact.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmEnquiryCustomerContact.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmEnquiryCustomerContact"
        Me.Text = "Record Contact [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup3, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.chkAddFollowup, 0)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chkLostSale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOrderTaken.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPxAppraisal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDemoDrive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProductPresentation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVehicleDelivered.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOffer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFinanceSold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFinanceOfferMade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAddFollowup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents chkLostSale As DorleVo.DmsCheckBox
    Friend WithEvents chkColdCall As Windows.Forms.RadioButton
    Friend WithEvents chkOrderTaken As DorleVo.DmsCheckBox
    Friend WithEvents chkNewEnquiry As Windows.Forms.RadioButton
    Friend WithEvents chkPxAppraisal As DorleVo.DmsCheckBox
    Friend WithEvents chkFollowUp As Windows.Forms.RadioButton
    Friend WithEvents chkDemoDrive As DorleVo.DmsCheckBox
    Friend WithEvents chkUsedEnquiry As Windows.Forms.RadioButton
    Friend WithEvents chkProductPresentation As DorleVo.DmsCheckBox
    Friend WithEvents chkNote As Windows.Forms.RadioButton
    Friend WithEvents txtLostSaleType As DorleVo.DmsLookup
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents chkVehicleDelivered As DorleVo.DmsCheckBox
    Friend WithEvents chkOffer As DorleVo.DmsCheckBox
    Friend WithEvents chkFinanceSold As DorleVo.DmsCheckBox
    Friend WithEvents chkFinanceOfferMade As DorleVo.DmsCheckBox
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnTelephone As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnVisis As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnEmail As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnSMS As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents chkAddFollowup As DorleVo.DmsCheckBox
End Class
