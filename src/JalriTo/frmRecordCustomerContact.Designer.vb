<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecordCustomerContact
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecordCustomerContact))
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler3 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler4 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler5 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler6 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim CLSDMSDATA1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.btnMoreReviews = New DorleVo.DmsButton()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.btnSendLetter = New DorleVo.DmsButton()
        Me.chkLostSale = New DorleVo.DmsCheckBox()
        Me.chkOrderTaken = New DorleVo.DmsCheckBox()
        Me.chkPxAppraisal = New DorleVo.DmsCheckBox()
        Me.chkDemoDrive = New DorleVo.DmsCheckBox()
        Me.chkProductPresentation = New DorleVo.DmsCheckBox()
        Me.txtLostSaleType = New DorleVo.DmsLookup()
        Me.chkVehicleDelivered = New DorleVo.DmsCheckBox()
        Me.chkFinanceSold = New DorleVo.DmsCheckBox()
        Me.chkFinanceOfferMade = New DorleVo.DmsCheckBox()
        Me.chkOffer = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.chkNote = New System.Windows.Forms.RadioButton()
        Me.chkUsedEnquiry = New System.Windows.Forms.RadioButton()
        Me.chkFollowUp = New System.Windows.Forms.RadioButton()
        Me.chkColdCall = New System.Windows.Forms.RadioButton()
        Me.chkNewEnquiry = New System.Windows.Forms.RadioButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.btnSave = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabEnquiry = New DorleVo.NavTabControl()
        Me.tabFollowUp = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.btnSelectType = New DorleVo.DmsButton()
        Me.tabAppointment = New DevExpress.XtraTab.XtraTabPage()
        Me.calAppointment = New DevExpress.XtraScheduler.SchedulerControl()
        Me.calAppStorage = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.tabTestDrive = New DevExpress.XtraTab.XtraTabPage()
        Me.calTestDrive = New DevExpress.XtraScheduler.SchedulerControl()
        Me.calTestDriveStorage = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        Me.rptTestDrive = New DorleVo.DmsReport()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        CType(Me.chkLostSale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOrderTaken.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPxAppraisal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDemoDrive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProductPresentation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVehicleDelivered.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFinanceSold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFinanceOfferMade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOffer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabEnquiry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEnquiry.SuspendLayout()
        Me.tabFollowUp.SuspendLayout()
        Me.tabAppointment.SuspendLayout()
        CType(Me.calAppointment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calAppStorage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTestDrive.SuspendLayout()
        CType(Me.calTestDrive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calTestDriveStorage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 637)
        Me.StatusBar1.Size = New System.Drawing.Size(1259, 24)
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
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 7
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(141, 22)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Contact"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(345, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 20
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.General
        Me.DmsTextBox4.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(15, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Reason for Next Contact"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(141, 52)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Contact"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(94, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 10
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox2.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(15, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Next Contact Date"
        Me.Label3.TextAlign = Nothing
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 5
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Contact"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(141, 84)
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
        'btnMoreReviews
        '
        Me.btnMoreReviews.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMoreReviews.Appearance.Options.UseFont = True
        Me.btnMoreReviews.DefaultButton = False
        Me.btnMoreReviews.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnMoreReviews.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMoreReviews.Location = New System.Drawing.Point(411, 84)
        Me.btnMoreReviews.Name = "btnMoreReviews"
        Me.btnMoreReviews.Size = New System.Drawing.Size(75, 23)
        Me.btnMoreReviews.TabIndex = 23
        Me.btnMoreReviews.Text = "CC"
        Me.btnMoreReviews.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(15, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "To Be Followed Up By"
        Me.Label5.TextAlign = Nothing
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 2
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.DefaultValue = "1"
        Me.DmsLookup3.Description = Nothing
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Contact"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(97, 12)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "CUSTOMER.CONTACT.TYPES"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(198, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 1
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 0
        '
        'btnSendLetter
        '
        Me.btnSendLetter.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendLetter.Appearance.Options.UseFont = True
        Me.btnSendLetter.DefaultButton = False
        Me.btnSendLetter.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSendLetter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendLetter.Location = New System.Drawing.Point(524, 84)
        Me.btnSendLetter.Name = "btnSendLetter"
        Me.btnSendLetter.Size = New System.Drawing.Size(75, 23)
        Me.btnSendLetter.TabIndex = 31
        Me.btnSendLetter.Text = "Send Letter"
        Me.btnSendLetter.UseVisualStyleBackColor = False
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
        Me.chkLostSale.Size = New System.Drawing.Size(73, 20)
        Me.chkLostSale.Svmc = 0
        Me.chkLostSale.TabIndex = 34
        Me.chkLostSale.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkLostSale.TextImageRelation = Nothing
        Me.chkLostSale.UseVisualStyleBackColor = False
        Me.chkLostSale.Vmc = 4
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
        Me.chkOrderTaken.Size = New System.Drawing.Size(180, 20)
        Me.chkOrderTaken.Svmc = 0
        Me.chkOrderTaken.TabIndex = 36
        Me.chkOrderTaken.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkOrderTaken.TextImageRelation = Nothing
        Me.chkOrderTaken.UseVisualStyleBackColor = False
        Me.chkOrderTaken.Vmc = 6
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
        Me.chkPxAppraisal.Size = New System.Drawing.Size(180, 20)
        Me.chkPxAppraisal.Svmc = 0
        Me.chkPxAppraisal.TabIndex = 35
        Me.chkPxAppraisal.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkPxAppraisal.TextImageRelation = Nothing
        Me.chkPxAppraisal.UseVisualStyleBackColor = False
        Me.chkPxAppraisal.Vmc = 5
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
        Me.chkDemoDrive.Size = New System.Drawing.Size(180, 20)
        Me.chkDemoDrive.Svmc = 0
        Me.chkDemoDrive.TabIndex = 34
        Me.chkDemoDrive.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkDemoDrive.TextImageRelation = Nothing
        Me.chkDemoDrive.UseVisualStyleBackColor = False
        Me.chkDemoDrive.Visible = False
        Me.chkDemoDrive.Vmc = 3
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
        Me.chkProductPresentation.Size = New System.Drawing.Size(180, 20)
        Me.chkProductPresentation.Svmc = 0
        Me.chkProductPresentation.TabIndex = 18
        Me.chkProductPresentation.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkProductPresentation.TextImageRelation = Nothing
        Me.chkProductPresentation.UseVisualStyleBackColor = False
        Me.chkProductPresentation.Vmc = 2
        '
        'txtLostSaleType
        '
        Me.txtLostSaleType.AllowCreate = False
        Me.txtLostSaleType.Amc = 14
        Me.txtLostSaleType.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLostSaleType.Appearance.Options.UseFont = True
        Me.txtLostSaleType.DefaultValue = Nothing
        Me.txtLostSaleType.Description = Nothing
        Me.txtLostSaleType.DmsDataControl = Nothing
        Me.txtLostSaleType.DmsRecordName = "Contact"
        Me.txtLostSaleType.IsCompany = False
        Me.txtLostSaleType.Location = New System.Drawing.Point(508, 128)
        Me.txtLostSaleType.LookupAmc = "1"
        Me.txtLostSaleType.LookupFileName = "PROFILE.TABLES"
        Me.txtLostSaleType.LookupItemName = "CUSTOMER.LOST.SALE.TYPES"
        Me.txtLostSaleType.Name = "txtLostSaleType"
        Me.txtLostSaleType.Size = New System.Drawing.Size(94, 24)
        Me.txtLostSaleType.Svmc = 0
        Me.txtLostSaleType.TabIndex = 11
        Me.txtLostSaleType.Value = Nothing
        Me.txtLostSaleType.Visible = False
        Me.txtLostSaleType.Vmc = 0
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
        Me.chkVehicleDelivered.Size = New System.Drawing.Size(144, 20)
        Me.chkVehicleDelivered.Svmc = 0
        Me.chkVehicleDelivered.TabIndex = 17
        Me.chkVehicleDelivered.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkVehicleDelivered.TextImageRelation = Nothing
        Me.chkVehicleDelivered.UseVisualStyleBackColor = False
        Me.chkVehicleDelivered.Vmc = 11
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
        Me.chkFinanceSold.Size = New System.Drawing.Size(144, 20)
        Me.chkFinanceSold.Svmc = 0
        Me.chkFinanceSold.TabIndex = 16
        Me.chkFinanceSold.TextAlign = DevExpress.Utils.HorzAlignment.Default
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
        Me.chkFinanceOfferMade.Size = New System.Drawing.Size(144, 20)
        Me.chkFinanceOfferMade.Svmc = 0
        Me.chkFinanceOfferMade.TabIndex = 15
        Me.chkFinanceOfferMade.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkFinanceOfferMade.TextImageRelation = Nothing
        Me.chkFinanceOfferMade.UseVisualStyleBackColor = False
        Me.chkFinanceOfferMade.Vmc = 9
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
        Me.chkOffer.Size = New System.Drawing.Size(104, 20)
        Me.chkOffer.Svmc = 0
        Me.chkOffer.TabIndex = 14
        Me.chkOffer.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.chkOffer.TextImageRelation = Nothing
        Me.chkOffer.UseVisualStyleBackColor = False
        Me.chkOffer.Vmc = 8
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
        Me.DmsCheckBox1.Size = New System.Drawing.Size(180, 20)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 13
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Visible = False
        Me.DmsCheckBox1.Vmc = 7
        '
        'chkNote
        '
        Me.chkNote.Location = New System.Drawing.Point(14, 121)
        Me.chkNote.Name = "chkNote"
        Me.chkNote.Size = New System.Drawing.Size(104, 24)
        Me.chkNote.TabIndex = 12
        Me.chkNote.Text = "Note"
        '
        'chkUsedEnquiry
        '
        Me.chkUsedEnquiry.Location = New System.Drawing.Point(14, 73)
        Me.chkUsedEnquiry.Name = "chkUsedEnquiry"
        Me.chkUsedEnquiry.Size = New System.Drawing.Size(180, 24)
        Me.chkUsedEnquiry.TabIndex = 10
        Me.chkUsedEnquiry.Text = "Enquiry - Used Vehicle"
        '
        'chkFollowUp
        '
        Me.chkFollowUp.Location = New System.Drawing.Point(14, 97)
        Me.chkFollowUp.Name = "chkFollowUp"
        Me.chkFollowUp.Size = New System.Drawing.Size(104, 24)
        Me.chkFollowUp.TabIndex = 6
        Me.chkFollowUp.Text = "Follow Up"
        '
        'chkColdCall
        '
        Me.chkColdCall.Location = New System.Drawing.Point(14, 25)
        Me.chkColdCall.Name = "chkColdCall"
        Me.chkColdCall.Size = New System.Drawing.Size(104, 24)
        Me.chkColdCall.TabIndex = 5
        Me.chkColdCall.Text = "Cold Call"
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
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(207, 140)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(86, 34)
        Me.btnCancel.TabIndex = 29
        Me.btnCancel.Text = "C&ancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = True
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(318, 140)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(86, 34)
        Me.btnSave.TabIndex = 28
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(97, 49)
        Me.DmsTextBox1.MultiLine = True
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Contact"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(344, 116)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.General
        Me.DmsTextBox1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(13, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Notes"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(13, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Contact Type"
        Me.Label1.TextAlign = Nothing
        '
        'tabEnquiry
        '
        Me.tabEnquiry.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabEnquiry.Location = New System.Drawing.Point(12, 184)
        Me.tabEnquiry.Name = "tabEnquiry"
        Me.tabEnquiry.SelectedTabPage = Me.tabFollowUp
        Me.tabEnquiry.Size = New System.Drawing.Size(1240, 467)
        Me.tabEnquiry.TabIndex = 34
        Me.tabEnquiry.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabFollowUp, Me.tabAppointment, Me.tabTestDrive})
        '
        'tabFollowUp
        '
        Me.tabFollowUp.Controls.Add(Me.DmsTextBox3)
        Me.tabFollowUp.Controls.Add(Me.DmsLabel1)
        Me.tabFollowUp.Controls.Add(Me.btnSelectType)
        Me.tabFollowUp.Controls.Add(Me.DmsTextBox4)
        Me.tabFollowUp.Controls.Add(Me.Label6)
        Me.tabFollowUp.Controls.Add(Me.btnSendLetter)
        Me.tabFollowUp.Controls.Add(Me.btnCancel)
        Me.tabFollowUp.Controls.Add(Me.Label5)
        Me.tabFollowUp.Controls.Add(Me.btnSave)
        Me.tabFollowUp.Controls.Add(Me.DmsTextBox2)
        Me.tabFollowUp.Controls.Add(Me.btnMoreReviews)
        Me.tabFollowUp.Controls.Add(Me.Label3)
        Me.tabFollowUp.Controls.Add(Me.DmsLookup2)
        Me.tabFollowUp.Name = "tabFollowUp"
        Me.tabFollowUp.Size = New System.Drawing.Size(1238, 442)
        Me.tabFollowUp.Text = "Follow Up"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(340, 52)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Contact"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(53, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 39
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Time
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(260, 57)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(63, 13)
        Me.DmsLabel1.TabIndex = 38
        Me.DmsLabel1.Text = "Contact Time"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'btnSelectType
        '
        Me.btnSelectType.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectType.Appearance.Options.UseFont = True
        Me.btnSelectType.DefaultButton = False
        Me.btnSelectType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectType.Location = New System.Drawing.Point(524, 22)
        Me.btnSelectType.Name = "btnSelectType"
        Me.btnSelectType.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectType.TabIndex = 37
        Me.btnSelectType.Text = "Select Type"
        Me.btnSelectType.UseVisualStyleBackColor = False
        '
        'tabAppointment
        '
        Me.tabAppointment.Controls.Add(Me.calAppointment)
        Me.tabAppointment.Name = "tabAppointment"
        Me.tabAppointment.Size = New System.Drawing.Size(1238, 442)
        Me.tabAppointment.Text = "Create Appointment"
        '
        'calAppointment
        '
        Me.calAppointment.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.FullWeek
        Me.calAppointment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.calAppointment.DataStorage = Me.calAppStorage
        Me.calAppointment.Location = New System.Drawing.Point(3, 3)
        Me.calAppointment.Name = "calAppointment"
        Me.calAppointment.Size = New System.Drawing.Size(1228, 433)
        Me.calAppointment.Start = New Date(2017, 8, 14, 0, 0, 0, 0)
        Me.calAppointment.TabIndex = 0
        Me.calAppointment.Text = "SchedulerControl1"
        Me.calAppointment.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.calAppointment.Views.FullWeekView.Enabled = True
        Me.calAppointment.Views.FullWeekView.TimeRulers.Add(TimeRuler2)
        Me.calAppointment.Views.TimelineView.Enabled = False
        Me.calAppointment.Views.WeekView.Enabled = False
        Me.calAppointment.Views.WorkWeekView.Enabled = False
        Me.calAppointment.Views.WorkWeekView.TimeRulers.Add(TimeRuler3)
        '
        'tabTestDrive
        '
        Me.tabTestDrive.Controls.Add(Me.calTestDrive)
        Me.tabTestDrive.Controls.Add(Me.rptTestDrive)
        Me.tabTestDrive.Name = "tabTestDrive"
        Me.tabTestDrive.Size = New System.Drawing.Size(1238, 442)
        Me.tabTestDrive.Text = "Book Test Drive"
        '
        'calTestDrive
        '
        Me.calTestDrive.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.FullWeek
        Me.calTestDrive.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.calTestDrive.DataStorage = Me.calTestDriveStorage
        Me.calTestDrive.Location = New System.Drawing.Point(489, 15)
        Me.calTestDrive.Name = "calTestDrive"
        Me.calTestDrive.Size = New System.Drawing.Size(733, 411)
        Me.calTestDrive.Start = New Date(2017, 8, 21, 0, 0, 0, 0)
        Me.calTestDrive.TabIndex = 1
        Me.calTestDrive.Text = "SchedulerControl1"
        Me.calTestDrive.Views.DayView.TimeRulers.Add(TimeRuler4)
        Me.calTestDrive.Views.FullWeekView.Enabled = True
        Me.calTestDrive.Views.FullWeekView.TimeRulers.Add(TimeRuler5)
        Me.calTestDrive.Views.WeekView.Enabled = False
        Me.calTestDrive.Views.WorkWeekView.Enabled = False
        Me.calTestDrive.Views.WorkWeekView.TimeRulers.Add(TimeRuler6)
        '
        'rptTestDrive
        '
        Me.rptTestDrive.AllowColumnMove = True
        Me.rptTestDrive.AllowSort = True
        Me.rptTestDrive.AllowUpdate = False
        Me.rptTestDrive.AllowUpdateOnBlur = False
        Me.rptTestDrive.AlternatingRows = False
        Me.rptTestDrive.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rptTestDrive.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptTestDrive.Appearance.Options.UseFont = True
        Me.rptTestDrive.AutoFilter = True
        Me.rptTestDrive.CaptionHeight = 0
        Me.rptTestDrive.CollapseColor = System.Drawing.Color.Empty
        Me.rptTestDrive.ComboBoxSource = Nothing
        Me.rptTestDrive.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptTestDrive.DataMember = ""
        Me.rptTestDrive.DataSource = Nothing
        Me.rptTestDrive.DataView = Nothing
        CLSDMSDATA1.NoEvents = False
        CLSDMSDATA1.OperatingSilent = False
        CLSDMSDATA1.SessionId = ""
        Me.rptTestDrive.DmsDataControl = CLSDMSDATA1
        Me.rptTestDrive.ExpandColor = System.Drawing.Color.Empty
        Me.rptTestDrive.ExportInProgress = False
        Me.rptTestDrive.FetchRowStyles = False
        Me.rptTestDrive.FilterBar = False
        Me.rptTestDrive.GroupBar = False
        Me.rptTestDrive.GroupByCaption = Nothing
        Me.rptTestDrive.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Days1
        Me.rptTestDrive.Heading = Nothing
        Me.rptTestDrive.Location = New System.Drawing.Point(15, 15)
        Me.rptTestDrive.LookupDataSource = Nothing
        Me.rptTestDrive.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptTestDrive.MarqueeStyle = Nothing
        Me.rptTestDrive.MultiSelect = False
        Me.rptTestDrive.Name = "rptTestDrive"
        Me.rptTestDrive.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptTestDrive.ScrollTrack = False
        Me.rptTestDrive.ShowSelectedCell = True
        Me.rptTestDrive.Size = New System.Drawing.Size(459, 411)
        Me.rptTestDrive.SourceDataView = Nothing
        Me.rptTestDrive.TabIndex = 0
        Me.rptTestDrive.ToolTipController = Nothing
        Me.rptTestDrive.WrapCellPointer = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.GroupControl1.Location = New System.Drawing.Point(502, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(745, 162)
        Me.GroupControl1.TabIndex = 35
        Me.GroupControl1.Text = "Statistics"
        '
        'frmRecordCustomerContact
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 661)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.tabEnquiry)
        Me.Controls.Add(Me.DmsLookup3)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmRecordCustomerContact.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmRecordCustomerContact"
        Me.Text = "Record Customer Contact"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup3, 0)
        Me.Controls.SetChildIndex(Me.tabEnquiry, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        CType(Me.chkLostSale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOrderTaken.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPxAppraisal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDemoDrive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProductPresentation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVehicleDelivered.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFinanceSold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFinanceOfferMade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOffer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabEnquiry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabEnquiry.ResumeLayout(False)
        Me.tabFollowUp.ResumeLayout(False)
        Me.tabFollowUp.PerformLayout()
        Me.tabAppointment.ResumeLayout(False)
        CType(Me.calAppointment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calAppStorage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTestDrive.ResumeLayout(False)
        CType(Me.calTestDrive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calTestDriveStorage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents btnMoreReviews As DorleVo.DmsButton
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents btnSendLetter As DorleVo.DmsButton
    Friend WithEvents txtLostSaleType As DorleVo.DmsLookup
    Friend WithEvents chkVehicleDelivered As DorleVo.DmsCheckBox
    Friend WithEvents chkFinanceSold As DorleVo.DmsCheckBox
    Friend WithEvents chkFinanceOfferMade As DorleVo.DmsCheckBox
    Friend WithEvents chkOffer As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents chkNote As RadioButton
    Friend WithEvents chkUsedEnquiry As RadioButton
    Friend WithEvents chkFollowUp As RadioButton
    Friend WithEvents chkColdCall As RadioButton
    Friend WithEvents chkNewEnquiry As RadioButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents chkProductPresentation As DorleVo.DmsCheckBox
    Friend WithEvents chkLostSale As DorleVo.DmsCheckBox
    Friend WithEvents chkOrderTaken As DorleVo.DmsCheckBox
    Friend WithEvents chkPxAppraisal As DorleVo.DmsCheckBox
    Friend WithEvents chkDemoDrive As DorleVo.DmsCheckBox
    Friend WithEvents tabEnquiry As DorleVo.NavTabControl
    Friend WithEvents tabFollowUp As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabAppointment As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabTestDrive As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents calAppointment As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents calAppStorage As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents rptTestDrive As DorleVo.DmsReport
    Friend WithEvents calTestDrive As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents calTestDriveStorage As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents btnSelectType As DorleVo.DmsButton
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
End Class
