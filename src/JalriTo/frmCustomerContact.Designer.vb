<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerContact
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerContact))
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.ChkCalender = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.txtLostSaleType = New DorleVo.DmsLookup()
        Me.chkVehicleDelivered = New DorleVo.DmsCheckBox()
        Me.chkFinanceSold = New DorleVo.DmsCheckBox()
        Me.chkFinanceOfferMade = New DorleVo.DmsCheckBox()
        Me.chkOffer = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.chkNote = New System.Windows.Forms.RadioButton()
        Me.chkUsedEnquiry = New System.Windows.Forms.RadioButton()
        Me.chkOrderTaken = New System.Windows.Forms.CheckBox()
        Me.chkPxAppraisal = New System.Windows.Forms.CheckBox()
        Me.chkLostSale = New System.Windows.Forms.CheckBox()
        Me.chkFollowUp = New System.Windows.Forms.RadioButton()
        Me.chkColdCall = New System.Windows.Forms.RadioButton()
        Me.chkNewEnquiry = New System.Windows.Forms.RadioButton()
        Me.chkDemoDrive = New System.Windows.Forms.CheckBox()
        Me.chkProductPresentation = New System.Windows.Forms.CheckBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.btnSendLetter = New DorleVo.DmsButton()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.btnMoreReviews = New DorleVo.DmsButton()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.chkVehicleDelivered.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFinanceSold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFinanceOfferMade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOffer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(18, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Next Contact Date"
        Me.Label3.TextAlign = Nothing
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(270, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Time"
        Me.Label4.TextAlign = Nothing
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(18, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "To Be Followed Up By"
        Me.Label5.TextAlign = Nothing
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(144, 54)
        Me.DmsTextBox1.MultiLine = True
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Contact"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(378, 279)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 9
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(144, 62)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Contact"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(108, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 10
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(324, 63)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Contact"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 11
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Time
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 5
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = True
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Contact"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(144, 94)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "6"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(252, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 12
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 1
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseBorderColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnSave.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSave.AppearanceHovered.Options.UseBackColor = True
        Me.btnSave.AppearanceHovered.Options.UseForeColor = True
        Me.btnSave.DefaultButton = True
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(540, 493)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 15
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = False
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(630, 493)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "C&ancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        Me.ChkCalender.Location = New System.Drawing.Point(396, 62)
        Me.ChkCalender.Name = "ChkCalender"
        Me.ChkCalender.Size = New System.Drawing.Size(90, 24)
        Me.ChkCalender.TabIndex = 17
        Me.ChkCalender.TabStop = False
        Me.ChkCalender.Text = "Appointment"
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.txtLostSaleType)
        Me.GroupBox1.Controls.Add(Me.chkVehicleDelivered)
        Me.GroupBox1.Controls.Add(Me.chkFinanceSold)
        Me.GroupBox1.Controls.Add(Me.chkFinanceOfferMade)
        Me.GroupBox1.Controls.Add(Me.chkOffer)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox1.Controls.Add(Me.chkNote)
        Me.GroupBox1.Controls.Add(Me.chkUsedEnquiry)
        Me.GroupBox1.Controls.Add(Me.chkOrderTaken)
        Me.GroupBox1.Controls.Add(Me.chkPxAppraisal)
        Me.GroupBox1.Controls.Add(Me.chkLostSale)
        Me.GroupBox1.Controls.Add(Me.chkFollowUp)
        Me.GroupBox1.Controls.Add(Me.chkColdCall)
        Me.GroupBox1.Controls.Add(Me.chkNewEnquiry)
        Me.GroupBox1.Controls.Add(Me.chkDemoDrive)
        Me.GroupBox1.Controls.Add(Me.chkProductPresentation)
        Me.GroupBox1.Location = New System.Drawing.Point(557, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(234, 360)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.Text = "Statistics"
        Me.txtLostSaleType.AllowCreate = False
        Me.txtLostSaleType.Amc = 14
        Me.txtLostSaleType.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLostSaleType.Appearance.Options.UseFont = True
        Me.txtLostSaleType.CacheResults = True
        Me.txtLostSaleType.DefaultValue = Nothing
        Me.txtLostSaleType.Description = Nothing
        Me.txtLostSaleType.DmsDataControl = Nothing
        Me.txtLostSaleType.DmsRecordName = "Contact"
        Me.txtLostSaleType.IsCompany = False
        Me.txtLostSaleType.Location = New System.Drawing.Point(90, 313)
        Me.txtLostSaleType.LookupAmc = "1"
        Me.txtLostSaleType.LookupData = ""
        Me.txtLostSaleType.LookupFileName = "PROFILE.TABLES"
        Me.txtLostSaleType.LookupItemName = "CUSTOMER.LOST.SALE.TYPES"
        Me.txtLostSaleType.Name = "txtLostSaleType"
        Me.txtLostSaleType.Size = New System.Drawing.Size(108, 24)
        Me.txtLostSaleType.Svmc = 0
        Me.txtLostSaleType.TabIndex = 11
        Me.txtLostSaleType.Value = Nothing
        Me.txtLostSaleType.Visible = False
        Me.txtLostSaleType.Vmc = 0
        Me.chkVehicleDelivered.Amc = 8
        Me.chkVehicleDelivered.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkVehicleDelivered.DmsDataControl = Nothing
        Me.chkVehicleDelivered.enabled = True
        Me.chkVehicleDelivered.FlatStyle = "Flat"
        Me.chkVehicleDelivered.Location = New System.Drawing.Point(18, 295)
        Me.chkVehicleDelivered.Name = "chkVehicleDelivered"
        Me.chkVehicleDelivered.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVehicleDelivered.Properties.Appearance.Options.UseFont = True
        Me.chkVehicleDelivered.Properties.Caption = "Vehicle Delivered"
        Me.chkVehicleDelivered.RecordName = "Contact"
        Me.chkVehicleDelivered.Size = New System.Drawing.Size(144, 19)
        Me.chkVehicleDelivered.Svmc = 0
        Me.chkVehicleDelivered.TabIndex = 17
        Me.chkVehicleDelivered.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkVehicleDelivered.TextImageRelation = Nothing
        Me.chkVehicleDelivered.UseVisualStyleBackColor = False
        Me.chkVehicleDelivered.Vmc = 11
        Me.chkFinanceSold.Amc = 8
        Me.chkFinanceSold.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkFinanceSold.DmsDataControl = Nothing
        Me.chkFinanceSold.enabled = True
        Me.chkFinanceSold.FlatStyle = "Flat"
        Me.chkFinanceSold.Location = New System.Drawing.Point(18, 277)
        Me.chkFinanceSold.Name = "chkFinanceSold"
        Me.chkFinanceSold.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFinanceSold.Properties.Appearance.Options.UseFont = True
        Me.chkFinanceSold.Properties.Caption = "Finance Sold"
        Me.chkFinanceSold.RecordName = "Contact"
        Me.chkFinanceSold.Size = New System.Drawing.Size(144, 19)
        Me.chkFinanceSold.Svmc = 0
        Me.chkFinanceSold.TabIndex = 16
        Me.chkFinanceSold.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkFinanceSold.TextImageRelation = Nothing
        Me.chkFinanceSold.UseVisualStyleBackColor = False
        Me.chkFinanceSold.Vmc = 10
        Me.chkFinanceOfferMade.Amc = 8
        Me.chkFinanceOfferMade.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkFinanceOfferMade.DmsDataControl = Nothing
        Me.chkFinanceOfferMade.enabled = True
        Me.chkFinanceOfferMade.FlatStyle = "Flat"
        Me.chkFinanceOfferMade.Location = New System.Drawing.Point(18, 240)
        Me.chkFinanceOfferMade.Name = "chkFinanceOfferMade"
        Me.chkFinanceOfferMade.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFinanceOfferMade.Properties.Appearance.Options.UseFont = True
        Me.chkFinanceOfferMade.Properties.Caption = "Finance Offer Made"
        Me.chkFinanceOfferMade.RecordName = "Contact"
        Me.chkFinanceOfferMade.Size = New System.Drawing.Size(144, 19)
        Me.chkFinanceOfferMade.Svmc = 0
        Me.chkFinanceOfferMade.TabIndex = 15
        Me.chkFinanceOfferMade.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkFinanceOfferMade.TextImageRelation = Nothing
        Me.chkFinanceOfferMade.UseVisualStyleBackColor = False
        Me.chkFinanceOfferMade.Vmc = 9
        Me.chkOffer.Amc = 8
        Me.chkOffer.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkOffer.DmsDataControl = Nothing
        Me.chkOffer.enabled = True
        Me.chkOffer.FlatStyle = "Flat"
        Me.chkOffer.Location = New System.Drawing.Point(18, 222)
        Me.chkOffer.Name = "chkOffer"
        Me.chkOffer.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOffer.Properties.Appearance.Options.UseFont = True
        Me.chkOffer.Properties.Caption = "Offer Made"
        Me.chkOffer.RecordName = "Contact"
        Me.chkOffer.Size = New System.Drawing.Size(104, 19)
        Me.chkOffer.Svmc = 0
        Me.chkOffer.TabIndex = 14
        Me.chkOffer.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkOffer.TextImageRelation = Nothing
        Me.chkOffer.UseVisualStyleBackColor = False
        Me.chkOffer.Vmc = 8
        Me.DmsCheckBox1.Amc = 8
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(18, 126)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Appointment"
        Me.DmsCheckBox1.RecordName = "Contact"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(180, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 13
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 7
        Me.chkNote.Location = New System.Drawing.Point(18, 92)
        Me.chkNote.Name = "chkNote"
        Me.chkNote.Size = New System.Drawing.Size(104, 24)
        Me.chkNote.TabIndex = 12
        Me.chkNote.Text = "Note"
        Me.chkUsedEnquiry.Location = New System.Drawing.Point(18, 55)
        Me.chkUsedEnquiry.Name = "chkUsedEnquiry"
        Me.chkUsedEnquiry.Size = New System.Drawing.Size(180, 24)
        Me.chkUsedEnquiry.TabIndex = 10
        Me.chkUsedEnquiry.Text = "Enquiry - Used Vehicle"
        Me.chkOrderTaken.Location = New System.Drawing.Point(18, 259)
        Me.chkOrderTaken.Name = "chkOrderTaken"
        Me.chkOrderTaken.Size = New System.Drawing.Size(162, 24)
        Me.chkOrderTaken.TabIndex = 9
        Me.chkOrderTaken.Text = "Order Taken"
        Me.chkPxAppraisal.Location = New System.Drawing.Point(18, 181)
        Me.chkPxAppraisal.Name = "chkPxAppraisal"
        Me.chkPxAppraisal.Size = New System.Drawing.Size(162, 24)
        Me.chkPxAppraisal.TabIndex = 8
        Me.chkPxAppraisal.Text = "PX Appraisal"
        Me.chkLostSale.Location = New System.Drawing.Point(18, 314)
        Me.chkLostSale.Name = "chkLostSale"
        Me.chkLostSale.Size = New System.Drawing.Size(72, 24)
        Me.chkLostSale.TabIndex = 7
        Me.chkLostSale.Text = "Lost Sale"
        Me.chkFollowUp.Location = New System.Drawing.Point(18, 74)
        Me.chkFollowUp.Name = "chkFollowUp"
        Me.chkFollowUp.Size = New System.Drawing.Size(104, 24)
        Me.chkFollowUp.TabIndex = 6
        Me.chkFollowUp.Text = "Follow Up"
        Me.chkColdCall.Location = New System.Drawing.Point(18, 18)
        Me.chkColdCall.Name = "chkColdCall"
        Me.chkColdCall.Size = New System.Drawing.Size(104, 24)
        Me.chkColdCall.TabIndex = 5
        Me.chkColdCall.Text = "Cold Call"
        Me.chkNewEnquiry.Checked = True
        Me.chkNewEnquiry.Location = New System.Drawing.Point(18, 37)
        Me.chkNewEnquiry.Name = "chkNewEnquiry"
        Me.chkNewEnquiry.Size = New System.Drawing.Size(180, 24)
        Me.chkNewEnquiry.TabIndex = 4
        Me.chkNewEnquiry.TabStop = True
        Me.chkNewEnquiry.Text = "Enquiry - New Vehicle"
        Me.chkDemoDrive.Location = New System.Drawing.Point(18, 163)
        Me.chkDemoDrive.Name = "chkDemoDrive"
        Me.chkDemoDrive.Size = New System.Drawing.Size(198, 24)
        Me.chkDemoDrive.TabIndex = 3
        Me.chkDemoDrive.Text = "Demonstration Drive"
        Me.chkProductPresentation.Location = New System.Drawing.Point(18, 145)
        Me.chkProductPresentation.Name = "chkProductPresentation"
        Me.chkProductPresentation.Size = New System.Drawing.Size(198, 24)
        Me.chkProductPresentation.TabIndex = 2
        Me.chkProductPresentation.Text = "Product Presentation Given"
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(18, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Reason for Next Contact"
        Me.Label6.TextAlign = Nothing
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 7
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(144, 32)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Contact"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(324, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 20
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        Me.btnSendLetter.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSendLetter.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendLetter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSendLetter.Appearance.Options.UseBackColor = True
        Me.btnSendLetter.Appearance.Options.UseFont = True
        Me.btnSendLetter.Appearance.Options.UseForeColor = True
        Me.btnSendLetter.DefaultButton = False
        Me.btnSendLetter.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSendLetter.DmsDataControl = Nothing
        Me.btnSendLetter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendLetter.Location = New System.Drawing.Point(720, 493)
        Me.btnSendLetter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendLetter.Name = "btnSendLetter"
        Me.btnSendLetter.Size = New System.Drawing.Size(75, 23)
        Me.btnSendLetter.TabIndex = 21
        Me.btnSendLetter.Text = "Send Letter"
        Me.btnSendLetter.UseVisualStyleBackColor = False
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
        Me.DmsLookup3.Location = New System.Drawing.Point(144, 18)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "CUSTOMER.CONTACT.TYPES"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(198, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 22
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 0
        Me.btnMoreReviews.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMoreReviews.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMoreReviews.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMoreReviews.Appearance.Options.UseBackColor = True
        Me.btnMoreReviews.Appearance.Options.UseFont = True
        Me.btnMoreReviews.Appearance.Options.UseForeColor = True
        Me.btnMoreReviews.DefaultButton = False
        Me.btnMoreReviews.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMoreReviews.DmsDataControl = Nothing
        Me.btnMoreReviews.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMoreReviews.Location = New System.Drawing.Point(414, 94)
        Me.btnMoreReviews.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMoreReviews.Name = "btnMoreReviews"
        Me.btnMoreReviews.Size = New System.Drawing.Size(75, 23)
        Me.btnMoreReviews.TabIndex = 23
        Me.btnMoreReviews.Text = "CC"
        Me.btnMoreReviews.UseVisualStyleBackColor = False
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.ChkCalender)
        Me.GroupBox2.Controls.Add(Me.DmsLookup2)
        Me.GroupBox2.Controls.Add(Me.btnMoreReviews)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 388)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(504, 140)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.Text = "Follow Up"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(33, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Contact Type"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(33, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Notes"
        Me.AcceptButton = Me.btnSave
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(811, 548)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DmsLookup3)
        Me.Controls.Add(Me.btnSendLetter)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmCustomerContact.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCustomerContact.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCustomerContact"
        Me.Text = "Record Customer Contact [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.btnSendLetter, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup3, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.chkVehicleDelivered.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFinanceSold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFinanceOfferMade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOffer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents ChkCalender As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents chkProductPresentation As System.Windows.Forms.CheckBox
    Friend WithEvents chkDemoDrive As System.Windows.Forms.CheckBox
    Friend WithEvents chkNewEnquiry As System.Windows.Forms.RadioButton
    Friend WithEvents chkColdCall As System.Windows.Forms.RadioButton
    Friend WithEvents chkFollowUp As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents chkLostSale As System.Windows.Forms.CheckBox
    Friend WithEvents chkPxAppraisal As System.Windows.Forms.CheckBox
    Friend WithEvents chkOrderTaken As System.Windows.Forms.CheckBox
    Friend WithEvents chkUsedEnquiry As System.Windows.Forms.RadioButton
    Friend WithEvents btnSendLetter As DorleVo.DmsButton
    Friend WithEvents txtLostSaleType As DorleVo.DmsLookup
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents btnMoreReviews As DorleVo.DmsButton
    Friend WithEvents chkNote As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents chkOffer As DorleVo.DmsCheckBox
    Friend WithEvents chkFinanceOfferMade As DorleVo.DmsCheckBox
    Friend WithEvents chkFinanceSold As DorleVo.DmsCheckBox
    Friend WithEvents chkVehicleDelivered As DorleVo.DmsCheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
