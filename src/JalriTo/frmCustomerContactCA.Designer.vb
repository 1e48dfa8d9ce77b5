<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerContactCA
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents ChkCalender As CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents chkProductPresentation As CheckBox
    Friend WithEvents chkDemoDrive As CheckBox
    Friend WithEvents chkNewEnquiry As RadioButton
    Friend WithEvents chkColdCall As RadioButton
    Friend WithEvents chkFollowUp As RadioButton
    Friend WithEvents Label6 As Label
    Friend WithEvents chkLostSale As CheckBox
    Friend WithEvents chkPxAppraisal As CheckBox
    Friend WithEvents chkOrderTaken As CheckBox
    Friend WithEvents chkUsedEnquiry As RadioButton
    Friend WithEvents btnSendLetter As DorleVo.DmsButton
    Friend WithEvents txtLostSaleType As DorleVo.DmsLookup
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents btnMoreReviews As DorleVo.DmsButton
    Friend WithEvents chkNote As RadioButton
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents chkOffer As DorleVo.DmsCheckBox
    Friend WithEvents chkFinanceOfferMade As DorleVo.DmsCheckBox
    Friend WithEvents chkFinanceSold As DorleVo.DmsCheckBox
    Friend WithEvents chkVehicleDelivered As DorleVo.DmsCheckBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerContactCA))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.ChkCalender = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnSendLetter = New DorleVo.DmsButton()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.btnMoreReviews = New DorleVo.DmsButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lupNextContact = New DorleVo.DmsLookup()
        Me.lupTaskDiary = New DorleVo.DmsLookup()
        Me.lblTaskDiary = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 643)
        Me.StatusBar1.Size = New System.Drawing.Size(992, 23)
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
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(18, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Contact Type"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(18, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Notes"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label3.Location = New System.Drawing.Point(15, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Next Contact Date"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.Location = New System.Drawing.Point(262, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 23)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Time"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label5.Location = New System.Drawing.Point(15, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(126, 23)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "To Be Followed Up By"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Location = New System.Drawing.Point(144, 54)
        Me.DmsTextBox1.MultiLine = True
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Contact"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(378, 279)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 9
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Location = New System.Drawing.Point(141, 96)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Contact"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(108, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 10
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Location = New System.Drawing.Point(313, 96)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Contact"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 11
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Time
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 5
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsRecordName = "Contact"
        Me.DmsLookup2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Location = New System.Drawing.Point(141, 130)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "6"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(252, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 12
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 1
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSave.DefaultButton = True
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(540, 468)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 15
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.MediumBlue
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(630, 468)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "C&ancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'ChkCalender
        '
        Me.ChkCalender.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkCalender.Location = New System.Drawing.Point(396, 97)
        Me.ChkCalender.Name = "ChkCalender"
        Me.ChkCalender.Size = New System.Drawing.Size(90, 24)
        Me.ChkCalender.TabIndex = 17
        Me.ChkCalender.TabStop = False
        Me.ChkCalender.Text = "Appointment"
        '
        'GroupBox1
        '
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
        Me.GroupBox1.Location = New System.Drawing.Point(540, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(234, 360)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Statistics"
        '
        'txtLostSaleType
        '
        Me.txtLostSaleType.AllowCreate = False
        Me.txtLostSaleType.Amc = 14
        Me.txtLostSaleType.DefaultValue = Nothing
        Me.txtLostSaleType.Description = Nothing
        Me.txtLostSaleType.DmsRecordName = "Contact"
        Me.txtLostSaleType.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLostSaleType.Location = New System.Drawing.Point(90, 324)
        Me.txtLostSaleType.LookupAmc = "1"
        Me.txtLostSaleType.LookupFileName = "PROFILE.TABLES"
        Me.txtLostSaleType.LookupItemName = "CUSTOMER.LOST.SALE.TYPES"
        Me.txtLostSaleType.Name = "txtLostSaleType"
        Me.txtLostSaleType.Size = New System.Drawing.Size(108, 24)
        Me.txtLostSaleType.Svmc = 0
        Me.txtLostSaleType.TabIndex = 11
        Me.txtLostSaleType.Value = Nothing
        Me.txtLostSaleType.Visible = False
        Me.txtLostSaleType.Vmc = 0
        '
        'chkVehicleDelivered
        '
        Me.chkVehicleDelivered.Amc = 8
        Me.chkVehicleDelivered.enabled = True
        Me.chkVehicleDelivered.FlatStyle = 0
        Me.chkVehicleDelivered.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVehicleDelivered.ForeColor = System.Drawing.Color.DarkBlue
        Me.chkVehicleDelivered.Location = New System.Drawing.Point(18, 306)
        Me.chkVehicleDelivered.Name = "chkVehicleDelivered"
        Me.chkVehicleDelivered.RecordName = "Contact"
        Me.chkVehicleDelivered.Size = New System.Drawing.Size(144, 24)
        Me.chkVehicleDelivered.Svmc = 0
        Me.chkVehicleDelivered.TabIndex = 17
        Me.chkVehicleDelivered.Text = "Vehicle Delivered"
        Me.chkVehicleDelivered.Vmc = 11
        '
        'chkFinanceSold
        '
        Me.chkFinanceSold.Amc = 8
        Me.chkFinanceSold.enabled = True
        Me.chkFinanceSold.FlatStyle = 0
        Me.chkFinanceSold.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFinanceSold.ForeColor = System.Drawing.Color.DarkBlue
        Me.chkFinanceSold.Location = New System.Drawing.Point(18, 288)
        Me.chkFinanceSold.Name = "chkFinanceSold"
        Me.chkFinanceSold.RecordName = "Contact"
        Me.chkFinanceSold.Size = New System.Drawing.Size(144, 24)
        Me.chkFinanceSold.Svmc = 0
        Me.chkFinanceSold.TabIndex = 16
        Me.chkFinanceSold.Text = "Finance Sold"
        Me.chkFinanceSold.Vmc = 10
        '
        'chkFinanceOfferMade
        '
        Me.chkFinanceOfferMade.Amc = 8
        Me.chkFinanceOfferMade.enabled = True
        Me.chkFinanceOfferMade.FlatStyle = 0
        Me.chkFinanceOfferMade.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFinanceOfferMade.ForeColor = System.Drawing.Color.DarkBlue
        Me.chkFinanceOfferMade.Location = New System.Drawing.Point(18, 252)
        Me.chkFinanceOfferMade.Name = "chkFinanceOfferMade"
        Me.chkFinanceOfferMade.RecordName = "Contact"
        Me.chkFinanceOfferMade.Size = New System.Drawing.Size(144, 24)
        Me.chkFinanceOfferMade.Svmc = 0
        Me.chkFinanceOfferMade.TabIndex = 15
        Me.chkFinanceOfferMade.Text = "Finance Offer Made"
        Me.chkFinanceOfferMade.Vmc = 9
        '
        'chkOffer
        '
        Me.chkOffer.Amc = 8
        Me.chkOffer.enabled = True
        Me.chkOffer.FlatStyle = 0
        Me.chkOffer.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOffer.ForeColor = System.Drawing.Color.DarkBlue
        Me.chkOffer.Location = New System.Drawing.Point(18, 234)
        Me.chkOffer.Name = "chkOffer"
        Me.chkOffer.RecordName = "Contact"
        Me.chkOffer.Size = New System.Drawing.Size(104, 24)
        Me.chkOffer.Svmc = 0
        Me.chkOffer.TabIndex = 14
        Me.chkOffer.Text = "Offer Made"
        Me.chkOffer.Vmc = 8
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 8
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = 0
        Me.DmsCheckBox1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.DmsCheckBox1.Location = New System.Drawing.Point(18, 143)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.RecordName = "Contact"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(180, 24)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 13
        Me.DmsCheckBox1.Text = "Appointment"
        Me.DmsCheckBox1.Vmc = 7
        '
        'chkNote
        '
        Me.chkNote.Location = New System.Drawing.Point(18, 90)
        Me.chkNote.Name = "chkNote"
        Me.chkNote.Size = New System.Drawing.Size(104, 24)
        Me.chkNote.TabIndex = 12
        Me.chkNote.Text = "Note"
        '
        'chkUsedEnquiry
        '
        Me.chkUsedEnquiry.Location = New System.Drawing.Point(18, 54)
        Me.chkUsedEnquiry.Name = "chkUsedEnquiry"
        Me.chkUsedEnquiry.Size = New System.Drawing.Size(180, 24)
        Me.chkUsedEnquiry.TabIndex = 10
        Me.chkUsedEnquiry.Text = "Enquiry - Used Vehicle"
        '
        'chkOrderTaken
        '
        Me.chkOrderTaken.Location = New System.Drawing.Point(18, 270)
        Me.chkOrderTaken.Name = "chkOrderTaken"
        Me.chkOrderTaken.Size = New System.Drawing.Size(162, 24)
        Me.chkOrderTaken.TabIndex = 9
        Me.chkOrderTaken.Text = "Order Taken"
        '
        'chkPxAppraisal
        '
        Me.chkPxAppraisal.Location = New System.Drawing.Point(18, 198)
        Me.chkPxAppraisal.Name = "chkPxAppraisal"
        Me.chkPxAppraisal.Size = New System.Drawing.Size(162, 24)
        Me.chkPxAppraisal.TabIndex = 8
        Me.chkPxAppraisal.Text = "PX Appraisal"
        '
        'chkLostSale
        '
        Me.chkLostSale.Location = New System.Drawing.Point(18, 324)
        Me.chkLostSale.Name = "chkLostSale"
        Me.chkLostSale.Size = New System.Drawing.Size(72, 24)
        Me.chkLostSale.TabIndex = 7
        Me.chkLostSale.Text = "Lost Sale"
        '
        'chkFollowUp
        '
        Me.chkFollowUp.Location = New System.Drawing.Point(18, 72)
        Me.chkFollowUp.Name = "chkFollowUp"
        Me.chkFollowUp.Size = New System.Drawing.Size(104, 24)
        Me.chkFollowUp.TabIndex = 6
        Me.chkFollowUp.Text = "Follow Up"
        '
        'chkColdCall
        '
        Me.chkColdCall.Location = New System.Drawing.Point(18, 18)
        Me.chkColdCall.Name = "chkColdCall"
        Me.chkColdCall.Size = New System.Drawing.Size(104, 24)
        Me.chkColdCall.TabIndex = 5
        Me.chkColdCall.Text = "Cold Call"
        '
        'chkNewEnquiry
        '
        Me.chkNewEnquiry.Checked = True
        Me.chkNewEnquiry.Location = New System.Drawing.Point(18, 36)
        Me.chkNewEnquiry.Name = "chkNewEnquiry"
        Me.chkNewEnquiry.Size = New System.Drawing.Size(180, 24)
        Me.chkNewEnquiry.TabIndex = 4
        Me.chkNewEnquiry.TabStop = True
        Me.chkNewEnquiry.Text = "Enquiry - New Vehicle"
        '
        'chkDemoDrive
        '
        Me.chkDemoDrive.Location = New System.Drawing.Point(18, 180)
        Me.chkDemoDrive.Name = "chkDemoDrive"
        Me.chkDemoDrive.Size = New System.Drawing.Size(198, 24)
        Me.chkDemoDrive.TabIndex = 3
        Me.chkDemoDrive.Text = "Demonstration Drive"
        '
        'chkProductPresentation
        '
        Me.chkProductPresentation.Location = New System.Drawing.Point(18, 162)
        Me.chkProductPresentation.Name = "chkProductPresentation"
        Me.chkProductPresentation.Size = New System.Drawing.Size(198, 24)
        Me.chkProductPresentation.TabIndex = 2
        Me.chkProductPresentation.Text = "Product Presentation Given"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(15, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 23)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Reason for Next Contact"
        '
        'btnSendLetter
        '
        Me.btnSendLetter.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSendLetter.DefaultButton = False
        Me.btnSendLetter.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSendLetter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendLetter.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendLetter.ForeColor = System.Drawing.Color.White
        Me.btnSendLetter.Location = New System.Drawing.Point(720, 468)
        Me.btnSendLetter.Name = "btnSendLetter"
        Me.btnSendLetter.Size = New System.Drawing.Size(75, 23)
        Me.btnSendLetter.TabIndex = 21
        Me.btnSendLetter.Text = "Send Letter"
        Me.btnSendLetter.UseVisualStyleBackColor = False
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 2
        Me.DmsLookup3.DefaultValue = "1"
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsRecordName = "Contact"
        Me.DmsLookup3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Location = New System.Drawing.Point(144, 18)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "CUSTOMER.CONTACT.TYPES"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(198, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 22
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 0
        '
        'btnMoreReviews
        '
        Me.btnMoreReviews.BackColor = System.Drawing.Color.MediumBlue
        Me.btnMoreReviews.DefaultButton = False
        Me.btnMoreReviews.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMoreReviews.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMoreReviews.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMoreReviews.ForeColor = System.Drawing.Color.White
        Me.btnMoreReviews.Location = New System.Drawing.Point(411, 131)
        Me.btnMoreReviews.Name = "btnMoreReviews"
        Me.btnMoreReviews.Size = New System.Drawing.Size(75, 23)
        Me.btnMoreReviews.TabIndex = 23
        Me.btnMoreReviews.Text = "CC"
        Me.btnMoreReviews.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lupNextContact)
        Me.GroupBox2.Controls.Add(Me.lupTaskDiary)
        Me.GroupBox2.Controls.Add(Me.lblTaskDiary)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.ChkCalender)
        Me.GroupBox2.Controls.Add(Me.DmsLookup2)
        Me.GroupBox2.Controls.Add(Me.btnMoreReviews)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 342)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(504, 177)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Follow Up"
        '
        'lupNextContact
        '
        Me.lupNextContact.AllowCreate = True
        Me.lupNextContact.Amc = 22
        Me.lupNextContact.DefaultValue = "1"
        Me.lupNextContact.Description = Nothing
        Me.lupNextContact.DmsRecordName = "Contact"
        Me.lupNextContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lupNextContact.Location = New System.Drawing.Point(141, 66)
        Me.lupNextContact.LookupAmc = "1"
        Me.lupNextContact.LookupFileName = "PROFILE.TABLES"
        Me.lupNextContact.LookupItemName = "CA.CUSTOMER.CONTACT.TASK.TYPES"
        Me.lupNextContact.Name = "lupNextContact"
        Me.lupNextContact.Size = New System.Drawing.Size(345, 24)
        Me.lupNextContact.Svmc = 0
        Me.lupNextContact.TabIndex = 26
        Me.lupNextContact.Value = Nothing
        Me.lupNextContact.Vmc = 0
        '
        'lupTaskDiary
        '
        Me.lupTaskDiary.AllowCreate = True
        Me.lupTaskDiary.Amc = 21
        Me.lupTaskDiary.DefaultValue = "TASK"
        Me.lupTaskDiary.Description = New String() {"TASK", "DIARY"}
        Me.lupTaskDiary.DmsRecordName = "Contact"
        Me.lupTaskDiary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lupTaskDiary.Location = New System.Drawing.Point(141, 35)
        Me.lupTaskDiary.LookupAmc = "0"
        Me.lupTaskDiary.LookupFileName = "PROFILE.TABLES"
        Me.lupTaskDiary.LookupItemName = Nothing
        Me.lupTaskDiary.Name = "lupTaskDiary"
        Me.lupTaskDiary.Size = New System.Drawing.Size(183, 24)
        Me.lupTaskDiary.Svmc = 0
        Me.lupTaskDiary.TabIndex = 25
        Me.lupTaskDiary.Value = New String() {"TASK", "DIARY"}
        Me.lupTaskDiary.Vmc = 0
        '
        'lblTaskDiary
        '
        Me.lblTaskDiary.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblTaskDiary.Location = New System.Drawing.Point(15, 35)
        Me.lblTaskDiary.Name = "lblTaskDiary"
        Me.lblTaskDiary.Size = New System.Drawing.Size(144, 23)
        Me.lblTaskDiary.TabIndex = 24
        Me.lblTaskDiary.Text = "TASK/DIARY"
        '
        'frmCustomerContactCA
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DmsLookup3)
        Me.Controls.Add(Me.btnSendLetter)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCustomerContactCA"
        Me.Text = "Record Customer Contact"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnSendLetter, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup3, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lupNextContact As DorleVo.DmsLookup
    Friend WithEvents lupTaskDiary As DorleVo.DmsLookup
    Friend WithEvents lblTaskDiary As System.Windows.Forms.Label
End Class
