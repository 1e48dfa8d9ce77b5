Partial Class frmCreateAppointment
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreateAppointment))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabDiary = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsColRetAddress5 = New DorleVo.DmsColRetAddress()
        Me.groupSMS = New DorleVo.DmsGroupControl()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.txtMobileNo = New DorleVo.DmsTextBox()
        Me.chkSMS = New DorleVo.DmsCheckBox()
        Me.btnCreateAppointment = New DorleVo.DmsButton()
        Me.GroupBox5 = New DorleVo.DmsGroupControl()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.btnViewLoading = New DorleVo.DmsButton()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.btnDiary = New DorleVo.DmsButton()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.GroupBox4 = New DorleVo.DmsGroupControl()
        Me.Timing = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtCourtesyReturnTime = New DorleVo.DmsTextBox()
        Me.txtCourtesyBookedDate = New DorleVo.DmsTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtCourtesyBookedTime = New DorleVo.DmsTextBox()
        Me.txtCourtesyReturnDate = New DorleVo.DmsTextBox()
        Me.btnRemoveLoanCar = New DorleVo.DmsButton()
        Me.btnLoanCar = New DorleVo.DmsButton()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.tabCustomer = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.DmsGdpr1 = New DorleVo.DmsGdpr()
        Me.ServicePlan = New DorleVo.DmsGroupControl()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.GroupBox7 = New DorleVo.DmsGroupControl()
        Me.lblAccountMessage = New DorleVo.DmsLabel()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.btnCustomerSearch = New DorleVo.DmsButton()
        Me.btnUpdateCustomer = New DorleVo.DmsButton()
        Me.txtCustomerName = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.tblServHist = New DorleVo.DmsReport()
        Me.grpMaintenance = New DorleVo.DmsGroupControl()
        Me.NextMOTDate = New System.Windows.Forms.TextBox()
        Me.NextServiceDate = New System.Windows.Forms.TextBox()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.btnUnauthorisedVhc = New DorleVo.DmsButton()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.gpbTacho = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.pnlServiceAlertsOuter = New DevExpress.XtraEditors.PanelControl()
        Me.dmsBtnServiceAlerts = New DorleVo.DmsButton()
        Me.lblServiceAlerts = New DorleVo.DmsLabel()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.btnChangeOwner = New DorleVo.DmsButton()
        Me.btnVrm = New DorleVo.DmsButton()
        Me.btnChangeBranch = New DorleVo.DmsButton()
        Me.txtBranch = New DorleVo.DmsTextBox()
        Me.lblBranch = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.btnGotoRequests = New DorleVo.DmsButton()
        Me.tabRequests = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnRemoveRequest = New DorleVo.DmsButton()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.btnAddRequest = New DorleVo.DmsButton()
        Me.tblRequests = New DorleVo.DmsTable()
        Me.tabContact = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsNewFileLibraryForm1 = New DorleVo.DmsNewFileLibraryForm()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton4 = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabDiary.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.groupSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupSMS.SuspendLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.Timing.SuspendLayout()
        Me.tabCustomer.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ServicePlan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ServicePlan.SuspendLayout()
        CType(Me.GroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.grpMaintenance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMaintenance.SuspendLayout()
        CType(Me.gpbTacho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTacho.SuspendLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pnlServiceAlertsOuter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlServiceAlertsOuter.SuspendLayout()
        Me.tabRequests.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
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
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabDiary
        Me.TabControl1.Size = New System.Drawing.Size(1332, 675)
        Me.TabControl1.TabIndex = 17
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabCustomer, Me.tabDiary, Me.tabRequests, Me.tabContact, Me.XtraTabPage1})
        '
        'tabDiary
        '
        Me.tabDiary.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabDiary.Appearance.PageClient.Options.UseBackColor = True
        Me.tabDiary.Controls.Add(Me.GroupControl2)
        Me.tabDiary.Controls.Add(Me.DmsColRetAddress5)
        Me.tabDiary.Controls.Add(Me.groupSMS)
        Me.tabDiary.Controls.Add(Me.btnCreateAppointment)
        Me.tabDiary.Controls.Add(Me.GroupBox5)
        Me.tabDiary.Controls.Add(Me.GroupBox4)
        Me.tabDiary.Name = "tabDiary"
        Me.tabDiary.Size = New System.Drawing.Size(1328, 634)
        Me.tabDiary.Text = "Scheduling"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.Controls.Add(Me.DmsLookup1)
        Me.GroupControl2.Controls.Add(Me.DmsLabel2)
        Me.GroupControl2.Location = New System.Drawing.Point(7, 577)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl2.Size = New System.Drawing.Size(578, 66)
        Me.GroupControl2.TabIndex = 54
        Me.GroupControl2.Text = "Category"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 135
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = True
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Jobcard"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(96, 37)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PARAMETERS"
        Me.DmsLookup1.LookupItemName = "WORK.TYPE.LIST"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(311, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 4
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 3
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(22, 37)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(45, 13)
        Me.DmsLabel2.TabIndex = 3
        Me.DmsLabel2.Text = "Category"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsColRetAddress5
        '
        Me.DmsColRetAddress5.AddressType = DorleVo.DmsColRetAddress.Type.csPostalAddress
        Me.DmsColRetAddress5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsColRetAddress5.Appearance.Options.UseFont = True
        Me.DmsColRetAddress5.DmsDataControl = Nothing
        Me.DmsColRetAddress5.Location = New System.Drawing.Point(6, 325)
        Me.DmsColRetAddress5.Name = "DmsColRetAddress5"
        Me.DmsColRetAddress5.RecordName = "JobCard"
        Me.DmsColRetAddress5.Size = New System.Drawing.Size(579, 152)
        Me.DmsColRetAddress5.TabIndex = 53
        '
        'groupSMS
        '
        Me.groupSMS.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.groupSMS.Appearance.Options.UseBackColor = True
        Me.groupSMS.Controls.Add(Me.Label21)
        Me.groupSMS.Controls.Add(Me.DmsTextBox18)
        Me.groupSMS.Controls.Add(Me.DmsCheckBox3)
        Me.groupSMS.Controls.Add(Me.Label20)
        Me.groupSMS.Controls.Add(Me.txtMobileNo)
        Me.groupSMS.Controls.Add(Me.chkSMS)
        Me.groupSMS.Location = New System.Drawing.Point(6, 483)
        Me.groupSMS.Name = "groupSMS"
        Me.groupSMS.Padding = New System.Windows.Forms.Padding(2)
        Me.groupSMS.Size = New System.Drawing.Size(579, 88)
        Me.groupSMS.TabIndex = 52
        Me.groupSMS.Text = "SMS / Email Updates"
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(303, 59)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 13)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Email"
        Me.Label21.TextAlign = Nothing
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 29
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.Enabled = False
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(335, 57)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "Jobcard"
        Me.DmsTextBox18.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox18.Svmc = 1
        Me.DmsTextBox18.TabIndex = 4
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox18.Vmc = 2
        Me.DmsTextBox18.WordWrap = False
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 28
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(300, 30)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Communicate by Email ?"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "Jobcard"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(160, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 3
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 2
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(24, 59)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Mobile No"
        Me.Label20.TextAlign = Nothing
        '
        'txtMobileNo
        '
        Me.txtMobileNo.AIPrompt = ""
        Me.txtMobileNo.Amc = 29
        Me.txtMobileNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileNo.Appearance.Options.UseFont = True
        Me.txtMobileNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMobileNo.DmsDataControl = Nothing
        Me.txtMobileNo.HintText = ""
        Me.txtMobileNo.IsModified = False
        Me.txtMobileNo.IsSage = False
        Me.txtMobileNo.Location = New System.Drawing.Point(91, 57)
        Me.txtMobileNo.MultiLine = False
        Me.txtMobileNo.MultiLineSeperator = "ü"
        Me.txtMobileNo.Name = "txtMobileNo"
        Me.txtMobileNo.Padding = New System.Windows.Forms.Padding(1)
        Me.txtMobileNo.Password = False
        Me.txtMobileNo.ReadOnly = False
        Me.txtMobileNo.RecordName = "Jobcard"
        Me.txtMobileNo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMobileNo.SelectionStart = 0
        Me.txtMobileNo.Size = New System.Drawing.Size(176, 24)
        Me.txtMobileNo.Svmc = 1
        Me.txtMobileNo.TabIndex = 1
        Me.txtMobileNo.Type = DorleVo.DmsTextBox.DataType.dtMobileNo
        Me.txtMobileNo.Vmc = 1
        Me.txtMobileNo.WordWrap = False
        '
        'chkSMS
        '
        Me.chkSMS.Amc = 28
        Me.chkSMS.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.chkSMS.DmsDataControl = Nothing
        Me.chkSMS.enabled = True
        Me.chkSMS.FlatStyle = "Flat"
        Me.chkSMS.Location = New System.Drawing.Point(21, 30)
        Me.chkSMS.Name = "chkSMS"
        Me.chkSMS.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSMS.Properties.Appearance.Options.UseFont = True
        Me.chkSMS.Properties.Caption = "Communicate by SMS ?"
        Me.chkSMS.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSMS.RecordName = "Jobcard"
        Me.chkSMS.Size = New System.Drawing.Size(160, 19)
        Me.chkSMS.Svmc = 0
        Me.chkSMS.TabIndex = 0
        Me.chkSMS.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkSMS.TextImageRelation = Nothing
        Me.chkSMS.UseVisualStyleBackColor = False
        Me.chkSMS.Vmc = 1
        '
        'btnCreateAppointment
        '
        Me.btnCreateAppointment.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCreateAppointment.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnCreateAppointment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateAppointment.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCreateAppointment.Appearance.Options.UseBackColor = True
        Me.btnCreateAppointment.Appearance.Options.UseBorderColor = True
        Me.btnCreateAppointment.Appearance.Options.UseFont = True
        Me.btnCreateAppointment.Appearance.Options.UseForeColor = True
        Me.btnCreateAppointment.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnCreateAppointment.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnCreateAppointment.AppearanceHovered.Options.UseBackColor = True
        Me.btnCreateAppointment.AppearanceHovered.Options.UseForeColor = True
        Me.btnCreateAppointment.DefaultButton = True
        Me.btnCreateAppointment.DmsDataControl = Nothing
        Me.btnCreateAppointment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateAppointment.Location = New System.Drawing.Point(616, 32)
        Me.btnCreateAppointment.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCreateAppointment.Name = "btnCreateAppointment"
        Me.btnCreateAppointment.Size = New System.Drawing.Size(128, 48)
        Me.btnCreateAppointment.TabIndex = 51
        Me.btnCreateAppointment.Text = "Create Appointment"
        Me.btnCreateAppointment.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox5.Appearance.Options.UseBackColor = True
        Me.GroupBox5.Controls.Add(Me.DmsButton1)
        Me.GroupBox5.Controls.Add(Me.btnViewLoading)
        Me.GroupBox5.Controls.Add(Me.DmsCheckBox2)
        Me.GroupBox5.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox5.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.btnDiary)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox5.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(579, 152)
        Me.GroupBox5.TabIndex = 50
        Me.GroupBox5.Text = "Scheduling"
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(456, 116)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 48
        Me.DmsButton1.Text = "Allocate Tech"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'btnViewLoading
        '
        Me.btnViewLoading.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnViewLoading.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewLoading.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnViewLoading.Appearance.Options.UseBackColor = True
        Me.btnViewLoading.Appearance.Options.UseFont = True
        Me.btnViewLoading.Appearance.Options.UseForeColor = True
        Me.btnViewLoading.DefaultButton = False
        Me.btnViewLoading.DmsDataControl = Nothing
        Me.btnViewLoading.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewLoading.Location = New System.Drawing.Point(200, 103)
        Me.btnViewLoading.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewLoading.Name = "btnViewLoading"
        Me.btnViewLoading.Size = New System.Drawing.Size(75, 23)
        Me.btnViewLoading.TabIndex = 47
        Me.btnViewLoading.Text = "View Loading"
        Me.btnViewLoading.UseVisualStyleBackColor = False
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 22
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(14, 123)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Priority Scheduling"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "Jobcard"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(144, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 46
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 19
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(288, 63)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Jobcard"
        Me.DmsTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 34
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.dtTime
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 16
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(96, 31)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Jobcard"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 31
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.DmsTextBox1.Vmc = 1
        Me.DmsTextBox1.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Wanted for:"
        Me.Label5.TextAlign = Nothing
        '
        'btnDiary
        '
        Me.btnDiary.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDiary.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiary.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDiary.Appearance.Options.UseBackColor = True
        Me.btnDiary.Appearance.Options.UseFont = True
        Me.btnDiary.Appearance.Options.UseForeColor = True
        Me.btnDiary.DefaultButton = False
        Me.btnDiary.DmsDataControl = Nothing
        Me.btnDiary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDiary.Location = New System.Drawing.Point(376, 31)
        Me.btnDiary.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDiary.Name = "btnDiary"
        Me.btnDiary.Size = New System.Drawing.Size(75, 23)
        Me.btnDiary.TabIndex = 34
        Me.btnDiary.Text = "Reschedule"
        Me.btnDiary.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(208, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Time"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 17
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(288, 31)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Jobcard"
        Me.DmsTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 33
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.dtTime
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(208, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 13)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Time"
        Me.Label7.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Booked For"
        Me.Label3.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 15
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(14, 95)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Customer Waiting?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Jobcard"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(144, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 45
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 18
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(96, 63)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Jobcard"
        Me.DmsTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 36
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox4.Appearance.Options.UseBackColor = True
        Me.GroupBox4.Controls.Add(Me.Timing)
        Me.GroupBox4.Controls.Add(Me.btnRemoveLoanCar)
        Me.GroupBox4.Controls.Add(Me.btnLoanCar)
        Me.GroupBox4.Controls.Add(Me.DmsTextBox15)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 169)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(579, 150)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.Text = "Courtesy Car"
        '
        'Timing
        '
        Me.Timing.Controls.Add(Me.Label30)
        Me.Timing.Controls.Add(Me.txtCourtesyReturnTime)
        Me.Timing.Controls.Add(Me.txtCourtesyBookedDate)
        Me.Timing.Controls.Add(Me.Label31)
        Me.Timing.Controls.Add(Me.Label34)
        Me.Timing.Controls.Add(Me.Label35)
        Me.Timing.Controls.Add(Me.txtCourtesyBookedTime)
        Me.Timing.Controls.Add(Me.txtCourtesyReturnDate)
        Me.Timing.Location = New System.Drawing.Point(33, 64)
        Me.Timing.Name = "Timing"
        Me.Timing.Size = New System.Drawing.Size(408, 79)
        Me.Timing.TabIndex = 61
        Me.Timing.TabStop = False
        Me.Timing.Text = "Timing"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(40, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(49, 21)
        Me.Label30.TabIndex = 53
        Me.Label30.Text = "Booked"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCourtesyReturnTime
        '
        Me.txtCourtesyReturnTime.AIPrompt = ""
        Me.txtCourtesyReturnTime.Amc = 14
        Me.txtCourtesyReturnTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCourtesyReturnTime.Appearance.Options.UseFont = True
        Me.txtCourtesyReturnTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCourtesyReturnTime.DmsDataControl = Nothing
        Me.txtCourtesyReturnTime.HintText = ""
        Me.txtCourtesyReturnTime.IsModified = False
        Me.txtCourtesyReturnTime.IsSage = False
        Me.txtCourtesyReturnTime.Location = New System.Drawing.Point(278, 47)
        Me.txtCourtesyReturnTime.MultiLine = False
        Me.txtCourtesyReturnTime.MultiLineSeperator = "ü"
        Me.txtCourtesyReturnTime.Name = "txtCourtesyReturnTime"
        Me.txtCourtesyReturnTime.Padding = New System.Windows.Forms.Padding(1)
        Me.txtCourtesyReturnTime.Password = False
        Me.txtCourtesyReturnTime.ReadOnly = True
        Me.txtCourtesyReturnTime.RecordName = "Jobcard"
        Me.txtCourtesyReturnTime.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCourtesyReturnTime.SelectionStart = 0
        Me.txtCourtesyReturnTime.Size = New System.Drawing.Size(91, 20)
        Me.txtCourtesyReturnTime.Svmc = 0
        Me.txtCourtesyReturnTime.TabIndex = 59
        Me.txtCourtesyReturnTime.Type = DorleVo.DmsTextBox.DataType.dtTime
        Me.txtCourtesyReturnTime.Vmc = 30
        Me.txtCourtesyReturnTime.WordWrap = False
        '
        'txtCourtesyBookedDate
        '
        Me.txtCourtesyBookedDate.AIPrompt = ""
        Me.txtCourtesyBookedDate.Amc = 14
        Me.txtCourtesyBookedDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCourtesyBookedDate.Appearance.Options.UseFont = True
        Me.txtCourtesyBookedDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCourtesyBookedDate.DmsDataControl = Nothing
        Me.txtCourtesyBookedDate.HintText = ""
        Me.txtCourtesyBookedDate.IsModified = False
        Me.txtCourtesyBookedDate.IsSage = False
        Me.txtCourtesyBookedDate.Location = New System.Drawing.Point(95, 20)
        Me.txtCourtesyBookedDate.MultiLine = False
        Me.txtCourtesyBookedDate.MultiLineSeperator = "ü"
        Me.txtCourtesyBookedDate.Name = "txtCourtesyBookedDate"
        Me.txtCourtesyBookedDate.Padding = New System.Windows.Forms.Padding(1)
        Me.txtCourtesyBookedDate.Password = False
        Me.txtCourtesyBookedDate.ReadOnly = True
        Me.txtCourtesyBookedDate.RecordName = "Jobcard"
        Me.txtCourtesyBookedDate.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCourtesyBookedDate.SelectionStart = 0
        Me.txtCourtesyBookedDate.Size = New System.Drawing.Size(91, 20)
        Me.txtCourtesyBookedDate.Svmc = 0
        Me.txtCourtesyBookedDate.TabIndex = 51
        Me.txtCourtesyBookedDate.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.txtCourtesyBookedDate.Vmc = 27
        Me.txtCourtesyBookedDate.WordWrap = False
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(201, 47)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(71, 21)
        Me.Label31.TabIndex = 57
        Me.Label31.Text = "Time"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(40, 46)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(49, 21)
        Me.Label34.TabIndex = 52
        Me.Label34.Text = "Return"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(201, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(71, 21)
        Me.Label35.TabIndex = 58
        Me.Label35.Text = "Time"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCourtesyBookedTime
        '
        Me.txtCourtesyBookedTime.AIPrompt = ""
        Me.txtCourtesyBookedTime.Amc = 14
        Me.txtCourtesyBookedTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCourtesyBookedTime.Appearance.Options.UseFont = True
        Me.txtCourtesyBookedTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCourtesyBookedTime.DmsDataControl = Nothing
        Me.txtCourtesyBookedTime.HintText = ""
        Me.txtCourtesyBookedTime.IsModified = False
        Me.txtCourtesyBookedTime.IsSage = False
        Me.txtCourtesyBookedTime.Location = New System.Drawing.Point(278, 21)
        Me.txtCourtesyBookedTime.MultiLine = False
        Me.txtCourtesyBookedTime.MultiLineSeperator = "ü"
        Me.txtCourtesyBookedTime.Name = "txtCourtesyBookedTime"
        Me.txtCourtesyBookedTime.Padding = New System.Windows.Forms.Padding(1)
        Me.txtCourtesyBookedTime.Password = False
        Me.txtCourtesyBookedTime.ReadOnly = True
        Me.txtCourtesyBookedTime.RecordName = "Jobcard"
        Me.txtCourtesyBookedTime.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCourtesyBookedTime.SelectionStart = 0
        Me.txtCourtesyBookedTime.Size = New System.Drawing.Size(91, 20)
        Me.txtCourtesyBookedTime.Svmc = 0
        Me.txtCourtesyBookedTime.TabIndex = 56
        Me.txtCourtesyBookedTime.Type = DorleVo.DmsTextBox.DataType.dtTime
        Me.txtCourtesyBookedTime.Vmc = 28
        Me.txtCourtesyBookedTime.WordWrap = False
        '
        'txtCourtesyReturnDate
        '
        Me.txtCourtesyReturnDate.AIPrompt = ""
        Me.txtCourtesyReturnDate.Amc = 14
        Me.txtCourtesyReturnDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCourtesyReturnDate.Appearance.Options.UseFont = True
        Me.txtCourtesyReturnDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCourtesyReturnDate.DmsDataControl = Nothing
        Me.txtCourtesyReturnDate.HintText = ""
        Me.txtCourtesyReturnDate.IsModified = False
        Me.txtCourtesyReturnDate.IsSage = False
        Me.txtCourtesyReturnDate.Location = New System.Drawing.Point(95, 46)
        Me.txtCourtesyReturnDate.MultiLine = False
        Me.txtCourtesyReturnDate.MultiLineSeperator = "ü"
        Me.txtCourtesyReturnDate.Name = "txtCourtesyReturnDate"
        Me.txtCourtesyReturnDate.Padding = New System.Windows.Forms.Padding(1)
        Me.txtCourtesyReturnDate.Password = False
        Me.txtCourtesyReturnDate.ReadOnly = True
        Me.txtCourtesyReturnDate.RecordName = "Jobcard"
        Me.txtCourtesyReturnDate.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCourtesyReturnDate.SelectionStart = 0
        Me.txtCourtesyReturnDate.Size = New System.Drawing.Size(91, 20)
        Me.txtCourtesyReturnDate.Svmc = 0
        Me.txtCourtesyReturnDate.TabIndex = 55
        Me.txtCourtesyReturnDate.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.txtCourtesyReturnDate.Vmc = 29
        Me.txtCourtesyReturnDate.WordWrap = False
        '
        'btnRemoveLoanCar
        '
        Me.btnRemoveLoanCar.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemoveLoanCar.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveLoanCar.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemoveLoanCar.Appearance.Options.UseBackColor = True
        Me.btnRemoveLoanCar.Appearance.Options.UseFont = True
        Me.btnRemoveLoanCar.Appearance.Options.UseForeColor = True
        Me.btnRemoveLoanCar.DefaultButton = False
        Me.btnRemoveLoanCar.DmsDataControl = Nothing
        Me.btnRemoveLoanCar.Enabled = False
        Me.btnRemoveLoanCar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemoveLoanCar.Location = New System.Drawing.Point(457, 32)
        Me.btnRemoveLoanCar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRemoveLoanCar.Name = "btnRemoveLoanCar"
        Me.btnRemoveLoanCar.Size = New System.Drawing.Size(104, 24)
        Me.btnRemoveLoanCar.TabIndex = 45
        Me.btnRemoveLoanCar.Text = "Remove"
        Me.btnRemoveLoanCar.UseVisualStyleBackColor = False
        '
        'btnLoanCar
        '
        Me.btnLoanCar.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnLoanCar.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoanCar.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnLoanCar.Appearance.Options.UseBackColor = True
        Me.btnLoanCar.Appearance.Options.UseFont = True
        Me.btnLoanCar.Appearance.Options.UseForeColor = True
        Me.btnLoanCar.DefaultButton = False
        Me.btnLoanCar.DmsDataControl = Nothing
        Me.btnLoanCar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoanCar.Location = New System.Drawing.Point(457, 64)
        Me.btnLoanCar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnLoanCar.Name = "btnLoanCar"
        Me.btnLoanCar.Size = New System.Drawing.Size(104, 24)
        Me.btnLoanCar.TabIndex = 44
        Me.btnLoanCar.Text = "Allocate Vehicle"
        Me.btnLoanCar.UseVisualStyleBackColor = False
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 3
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.Enabled = False
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(128, 32)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "Temp"
        Me.DmsTextBox15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(323, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 43
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox15.Vmc = 0
        Me.DmsTextBox15.WordWrap = False
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(24, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 13)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "Vehicle Allocated"
        Me.Label17.TextAlign = "MiddleLeft"
        '
        'tabCustomer
        '
        Me.tabCustomer.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabCustomer.Appearance.PageClient.Options.UseBackColor = True
        Me.tabCustomer.Controls.Add(Me.GroupControl1)
        Me.tabCustomer.Controls.Add(Me.ServicePlan)
        Me.tabCustomer.Controls.Add(Me.GroupBox7)
        Me.tabCustomer.Controls.Add(Me.GroupBox3)
        Me.tabCustomer.Controls.Add(Me.grpMaintenance)
        Me.tabCustomer.Controls.Add(Me.GroupBox1)
        Me.tabCustomer.Controls.Add(Me.btnGotoRequests)
        Me.tabCustomer.Name = "tabCustomer"
        Me.tabCustomer.Size = New System.Drawing.Size(1328, 634)
        Me.tabCustomer.Text = "Customer"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.DmsGdpr1)
        Me.GroupControl1.Location = New System.Drawing.Point(736, 9)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Size = New System.Drawing.Size(582, 271)
        Me.GroupControl1.TabIndex = 35
        Me.GroupControl1.Text = "GDPR Settings"
        '
        'DmsGdpr1
        '
        Me.DmsGdpr1.DmsDataControl = Nothing
        Me.DmsGdpr1.DmsRecordName = "Customer"
        Me.DmsGdpr1.gdprReadOnly = False
        Me.DmsGdpr1.Location = New System.Drawing.Point(11, 28)
        Me.DmsGdpr1.Name = "DmsGdpr1"
        Me.DmsGdpr1.Size = New System.Drawing.Size(544, 241)
        Me.DmsGdpr1.TabIndex = 39
        '
        'ServicePlan
        '
        Me.ServicePlan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ServicePlan.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.ServicePlan.Appearance.Options.UseBackColor = True
        Me.ServicePlan.Controls.Add(Me.DmsTextBox25)
        Me.ServicePlan.Controls.Add(Me.DmsTextBox24)
        Me.ServicePlan.Controls.Add(Me.DmsTextBox23)
        Me.ServicePlan.Controls.Add(Me.Label28)
        Me.ServicePlan.Controls.Add(Me.Label27)
        Me.ServicePlan.Controls.Add(Me.Label23)
        Me.ServicePlan.Location = New System.Drawing.Point(736, 499)
        Me.ServicePlan.Name = "ServicePlan"
        Me.ServicePlan.Padding = New System.Windows.Forms.Padding(2)
        Me.ServicePlan.Size = New System.Drawing.Size(582, 82)
        Me.ServicePlan.TabIndex = 34
        Me.ServicePlan.Text = "Service Plan"
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 29
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.Enabled = False
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(235, 56)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "CustomerDetails"
        Me.DmsTextBox25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(86, 23)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 38
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.DmsTextBox25.Vmc = 3
        Me.DmsTextBox25.WordWrap = False
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.AIPrompt = ""
        Me.DmsTextBox24.Amc = 29
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.Enabled = False
        Me.DmsTextBox24.HintText = ""
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(62, 55)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.ReadOnly = False
        Me.DmsTextBox24.RecordName = "CustomerDetails"
        Me.DmsTextBox24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(121, 24)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 37
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox24.Vmc = 2
        Me.DmsTextBox24.WordWrap = False
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 29
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.Enabled = False
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(62, 27)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "CustomerDetails"
        Me.DmsTextBox23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(259, 24)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 36
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox23.Vmc = 1
        Me.DmsTextBox23.WordWrap = False
        '
        'Label28
        '
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(198, 59)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 13)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "Expiry"
        Me.Label28.TextAlign = Nothing
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(13, 59)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 13)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "Type"
        Me.Label27.TextAlign = Nothing
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(13, 31)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 33
        Me.Label23.Text = "Supplier"
        Me.Label23.TextAlign = Nothing
        '
        'GroupBox7
        '
        Me.GroupBox7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox7.Appearance.Options.UseBackColor = True
        Me.GroupBox7.Controls.Add(Me.lblAccountMessage)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox22)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox21)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox20)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.DmsTextBox19)
        Me.GroupBox7.Controls.Add(Me.btnCustomerSearch)
        Me.GroupBox7.Controls.Add(Me.btnUpdateCustomer)
        Me.GroupBox7.Controls.Add(Me.txtCustomerName)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Size = New System.Drawing.Size(721, 160)
        Me.GroupBox7.TabIndex = 31
        Me.GroupBox7.Text = "Customer Details"
        '
        'lblAccountMessage
        '
        Me.lblAccountMessage.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblAccountMessage.Appearance.Options.UseForeColor = True
        Me.lblAccountMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAccountMessage.ImageAlign = Nothing
        Me.lblAccountMessage.Location = New System.Drawing.Point(616, 120)
        Me.lblAccountMessage.Name = "lblAccountMessage"
        Me.lblAccountMessage.Size = New System.Drawing.Size(0, 13)
        Me.lblAccountMessage.TabIndex = 38
        Me.lblAccountMessage.TextAlign = Nothing
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.AIPrompt = ""
        Me.DmsTextBox22.Amc = 26
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.HintText = ""
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(408, 104)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.ReadOnly = True
        Me.DmsTextBox22.RecordName = "CustomerDetails"
        Me.DmsTextBox22.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 37
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox22.Vmc = 3
        Me.DmsTextBox22.WordWrap = False
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 26
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.HintText = ""
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(408, 79)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.ReadOnly = True
        Me.DmsTextBox21.RecordName = "CustomerDetails"
        Me.DmsTextBox21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 36
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox21.Vmc = 5
        Me.DmsTextBox21.WordWrap = False
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.AIPrompt = ""
        Me.DmsTextBox20.Amc = 26
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.HintText = ""
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(408, 54)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.ReadOnly = True
        Me.DmsTextBox20.RecordName = "CustomerDetails"
        Me.DmsTextBox20.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 35
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox20.Vmc = 1
        Me.DmsTextBox20.WordWrap = False
        '
        'Label26
        '
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(304, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 13)
        Me.Label26.TabIndex = 34
        Me.Label26.Text = "Email"
        Me.Label26.TextAlign = Nothing
        '
        'Label25
        '
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(304, 79)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 13)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "Mobile"
        Me.Label25.TextAlign = Nothing
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(304, 54)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(50, 13)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "Telephone"
        Me.Label24.TextAlign = Nothing
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(17, 54)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(39, 13)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "Address"
        Me.Label22.TextAlign = Nothing
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 24
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(105, 54)
        Me.DmsTextBox19.MultiLine = True
        Me.DmsTextBox19.MultiLineSeperator = "ý"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = True
        Me.DmsTextBox19.RecordName = "CustomerDetails"
        Me.DmsTextBox19.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(167, 88)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 30
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox19.Vmc = 0
        Me.DmsTextBox19.WordWrap = False
        '
        'btnCustomerSearch
        '
        Me.btnCustomerSearch.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCustomerSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustomerSearch.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCustomerSearch.Appearance.Options.UseBackColor = True
        Me.btnCustomerSearch.Appearance.Options.UseFont = True
        Me.btnCustomerSearch.Appearance.Options.UseForeColor = True
        Me.btnCustomerSearch.DefaultButton = False
        Me.btnCustomerSearch.DmsDataControl = Nothing
        Me.btnCustomerSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCustomerSearch.Location = New System.Drawing.Point(620, 30)
        Me.btnCustomerSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCustomerSearch.Name = "btnCustomerSearch"
        Me.btnCustomerSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnCustomerSearch.TabIndex = 18
        Me.btnCustomerSearch.Text = "Search"
        Me.btnCustomerSearch.UseVisualStyleBackColor = False
        '
        'btnUpdateCustomer
        '
        Me.btnUpdateCustomer.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateCustomer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateCustomer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateCustomer.Appearance.Options.UseBackColor = True
        Me.btnUpdateCustomer.Appearance.Options.UseFont = True
        Me.btnUpdateCustomer.Appearance.Options.UseForeColor = True
        Me.btnUpdateCustomer.DefaultButton = False
        Me.btnUpdateCustomer.DmsDataControl = Nothing
        Me.btnUpdateCustomer.Enabled = False
        Me.btnUpdateCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateCustomer.Location = New System.Drawing.Point(620, 59)
        Me.btnUpdateCustomer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdateCustomer.Name = "btnUpdateCustomer"
        Me.btnUpdateCustomer.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdateCustomer.TabIndex = 29
        Me.btnUpdateCustomer.Text = "Update"
        Me.btnUpdateCustomer.UseVisualStyleBackColor = False
        '
        'txtCustomerName
        '
        Me.txtCustomerName.AIPrompt = ""
        Me.txtCustomerName.Amc = 14
        Me.txtCustomerName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerName.Appearance.Options.UseFont = True
        Me.txtCustomerName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCustomerName.DmsDataControl = Nothing
        Me.txtCustomerName.HintText = ""
        Me.txtCustomerName.IsModified = False
        Me.txtCustomerName.IsSage = False
        Me.txtCustomerName.Location = New System.Drawing.Point(105, 29)
        Me.txtCustomerName.MultiLine = False
        Me.txtCustomerName.MultiLineSeperator = "ü"
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.Padding = New System.Windows.Forms.Padding(1)
        Me.txtCustomerName.Password = False
        Me.txtCustomerName.ReadOnly = True
        Me.txtCustomerName.RecordName = "CustomerDetails"
        Me.txtCustomerName.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCustomerName.SelectionStart = 0
        Me.txtCustomerName.Size = New System.Drawing.Size(479, 24)
        Me.txtCustomerName.Svmc = 0
        Me.txtCustomerName.TabIndex = 17
        Me.txtCustomerName.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.txtCustomerName.Vmc = 0
        Me.txtCustomerName.WordWrap = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(17, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = Nothing
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.tblServHist)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 378)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(720, 247)
        Me.GroupBox3.TabIndex = 30
        Me.GroupBox3.Text = "Service History"
        '
        'tblServHist
        '
        Me.tblServHist.AllowColumnMove = True
        Me.tblServHist.AllowSort = True
        Me.tblServHist.AllowUpdate = False
        Me.tblServHist.AllowUpdateOnBlur = False
        Me.tblServHist.AlternatingRows = False
        Me.tblServHist.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblServHist.Appearance.Options.UseFont = True
        Me.tblServHist.AutoFilter = True
        Me.tblServHist.CacheResults = False
        Me.tblServHist.CaptionHeight = 0
        Me.tblServHist.CollapseColor = System.Drawing.Color.Empty
        Me.tblServHist.ComboBoxSource = Nothing
        Me.tblServHist.Cursor = System.Windows.Forms.Cursors.Default
        Me.tblServHist.DataMember = ""
        Me.tblServHist.DataSource = Nothing
        Me.tblServHist.DataView = Nothing
        Me.tblServHist.DisableDefaultRightClick = False
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = Nothing
        Me.tblServHist.DmsDataControl = DmsData1
        Me.tblServHist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblServHist.ExpandColor = System.Drawing.Color.Empty
        Me.tblServHist.ExportInProgress = False
        Me.tblServHist.FetchRowStyles = False
        Me.tblServHist.FilterBar = False
        Me.tblServHist.GroupBar = False
        Me.tblServHist.GroupByCaption = Nothing
        Me.tblServHist.GroupSummary = DorleVo.DmsReport.GroupFooterMode.gfSquare
        Me.tblServHist.Heading = Nothing
        Me.tblServHist.Location = New System.Drawing.Point(4, 23)
        Me.tblServHist.LookupDataSource = Nothing
        Me.tblServHist.MainViewStyle = DorleVo.DmsReport.ViewStyles.vsFixed
        Me.tblServHist.MarqueeStyle = Nothing
        Me.tblServHist.MultiSelect = False
        Me.tblServHist.Name = "tblServHist"
        Me.tblServHist.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tblServHist.ScrollTrack = False
        Me.tblServHist.ShowSelectedCell = True
        Me.tblServHist.Size = New System.Drawing.Size(712, 220)
        Me.tblServHist.SourceDataView = Nothing
        Me.tblServHist.TabIndex = 1
        Me.tblServHist.TimeAwareColouring = False
        Me.tblServHist.ToolTipController = Nothing
        Me.tblServHist.WrapCellPointer = False
        '
        'grpMaintenance
        '
        Me.grpMaintenance.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpMaintenance.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.grpMaintenance.Appearance.Options.UseBackColor = True
        Me.grpMaintenance.Controls.Add(Me.NextMOTDate)
        Me.grpMaintenance.Controls.Add(Me.NextServiceDate)
        Me.grpMaintenance.Controls.Add(Me.DmsButton3)
        Me.grpMaintenance.Controls.Add(Me.btnUnauthorisedVhc)
        Me.grpMaintenance.Controls.Add(Me.DmsLabel1)
        Me.grpMaintenance.Controls.Add(Me.DmsTextBox30)
        Me.grpMaintenance.Controls.Add(Me.gpbTacho)
        Me.grpMaintenance.Controls.Add(Me.Label29)
        Me.grpMaintenance.Controls.Add(Me.DmsTextBox26)
        Me.grpMaintenance.Controls.Add(Me.DmsTextBox17)
        Me.grpMaintenance.Controls.Add(Me.Label19)
        Me.grpMaintenance.Controls.Add(Me.DmsTextBox16)
        Me.grpMaintenance.Controls.Add(Me.Label18)
        Me.grpMaintenance.Controls.Add(Me.Label15)
        Me.grpMaintenance.Controls.Add(Me.DmsTextBox13)
        Me.grpMaintenance.Controls.Add(Me.Label9)
        Me.grpMaintenance.Controls.Add(Me.Label8)
        Me.grpMaintenance.Location = New System.Drawing.Point(736, 285)
        Me.grpMaintenance.Name = "grpMaintenance"
        Me.grpMaintenance.Padding = New System.Windows.Forms.Padding(2)
        Me.grpMaintenance.Size = New System.Drawing.Size(582, 210)
        Me.grpMaintenance.TabIndex = 28
        Me.grpMaintenance.Text = "Maintenance"
        '
        'NextMOTDate
        '
        Me.NextMOTDate.BackColor = System.Drawing.SystemColors.Window
        Me.NextMOTDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NextMOTDate.Location = New System.Drawing.Point(104, 56)
        Me.NextMOTDate.Name = "NextMOTDate"
        Me.NextMOTDate.ReadOnly = True
        Me.NextMOTDate.Size = New System.Drawing.Size(100, 21)
        Me.NextMOTDate.TabIndex = 40
        '
        'NextServiceDate
        '
        Me.NextServiceDate.BackColor = System.Drawing.SystemColors.Window
        Me.NextServiceDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NextServiceDate.Location = New System.Drawing.Point(104, 32)
        Me.NextServiceDate.Name = "NextServiceDate"
        Me.NextServiceDate.ReadOnly = True
        Me.NextServiceDate.Size = New System.Drawing.Size(100, 21)
        Me.NextServiceDate.TabIndex = 39
        '
        'DmsButton3
        '
        Me.DmsButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsButton3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton3.Appearance.Options.UseFont = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.DmsDataControl = Nothing
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DmsButton3.ImageOptions.SvgImageSize = New System.Drawing.Size(25, 25)
        Me.DmsButton3.Location = New System.Drawing.Point(213, 54)
        Me.DmsButton3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(31, 23)
        Me.DmsButton3.TabIndex = 38
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'btnUnauthorisedVhc
        '
        Me.btnUnauthorisedVhc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnauthorisedVhc.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUnauthorisedVhc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnauthorisedVhc.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUnauthorisedVhc.Appearance.Options.UseBackColor = True
        Me.btnUnauthorisedVhc.Appearance.Options.UseFont = True
        Me.btnUnauthorisedVhc.Appearance.Options.UseForeColor = True
        Me.btnUnauthorisedVhc.DefaultButton = False
        Me.btnUnauthorisedVhc.DmsDataControl = Nothing
        Me.btnUnauthorisedVhc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnauthorisedVhc.Location = New System.Drawing.Point(340, 147)
        Me.btnUnauthorisedVhc.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUnauthorisedVhc.Name = "btnUnauthorisedVhc"
        Me.btnUnauthorisedVhc.Size = New System.Drawing.Size(216, 28)
        Me.btnUnauthorisedVhc.TabIndex = 41
        Me.btnUnauthorisedVhc.Text = "Outstanding VHC Work..."
        Me.btnUnauthorisedVhc.UseVisualStyleBackColor = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(371, 73)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel1.TabIndex = 36
        Me.DmsLabel1.Text = "Next VOSA"
        Me.DmsLabel1.TextAlign = Nothing
        Me.DmsLabel1.Visible = False
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.AIPrompt = ""
        Me.DmsTextBox30.Amc = 7
        Me.DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox30.Appearance.Options.UseFont = True
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.Enabled = False
        Me.DmsTextBox30.HintText = ""
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(460, 73)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.ReadOnly = False
        Me.DmsTextBox30.RecordName = "CustomerDetails"
        Me.DmsTextBox30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(95, 24)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 37
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.DmsTextBox30.Visible = False
        Me.DmsTextBox30.Vmc = 7
        Me.DmsTextBox30.WordWrap = False
        '
        'gpbTacho
        '
        Me.gpbTacho.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gpbTacho.Appearance.Options.UseBackColor = True
        Me.gpbTacho.Controls.Add(Me.DmsCheckBox4)
        Me.gpbTacho.Controls.Add(Me.Label33)
        Me.gpbTacho.Controls.Add(Me.DmsTextBox29)
        Me.gpbTacho.Controls.Add(Me.Label32)
        Me.gpbTacho.Location = New System.Drawing.Point(20, 139)
        Me.gpbTacho.Name = "gpbTacho"
        Me.gpbTacho.Padding = New System.Windows.Forms.Padding(2)
        Me.gpbTacho.Size = New System.Drawing.Size(302, 67)
        Me.gpbTacho.TabIndex = 35
        Me.gpbTacho.Text = "Tacho"
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 20
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = False
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(120, 24)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.RecordName = "Vehicle"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(82, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 39
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = True
        Me.DmsCheckBox4.Vmc = 26
        '
        'Label33
        '
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(32, 27)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 13)
        Me.Label33.TabIndex = 38
        Me.Label33.Text = "No Tacho"
        Me.Label33.TextAlign = Nothing
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.AIPrompt = ""
        Me.DmsTextBox29.Amc = 20
        Me.DmsTextBox29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.Appearance.Options.UseFont = True
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.Enabled = False
        Me.DmsTextBox29.HintText = ""
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(120, 43)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.ReadOnly = False
        Me.DmsTextBox29.RecordName = "Vehicle"
        Me.DmsTextBox29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox29.SelectionStart = 0
        Me.DmsTextBox29.Size = New System.Drawing.Size(121, 24)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 37
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.DmsTextBox29.Vmc = 24
        Me.DmsTextBox29.WordWrap = False
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(32, 47)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 13)
        Me.Label32.TabIndex = 36
        Me.Label32.Text = "2 yr Date"
        Me.Label32.TextAlign = Nothing
        '
        'Label29
        '
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(371, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(46, 13)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = "Next VHC"
        Me.Label29.TextAlign = Nothing
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.AIPrompt = ""
        Me.DmsTextBox26.Amc = 32
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.Enabled = False
        Me.DmsTextBox26.HintText = ""
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(459, 40)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.ReadOnly = False
        Me.DmsTextBox26.RecordName = "CustomerDetails"
        Me.DmsTextBox26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 34
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.DmsTextBox26.Vmc = 1
        Me.DmsTextBox26.WordWrap = False
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 6
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.Enabled = False
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(104, 112)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "CustomerDetails"
        Me.DmsTextBox17.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(184, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 32
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox17.Vmc = 16
        Me.DmsTextBox17.WordWrap = False
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(16, 112)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Privilege"
        Me.Label19.TextAlign = Nothing
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 6
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.Enabled = False
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(104, 88)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "CustomerDetails"
        Me.DmsTextBox16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(184, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 30
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox16.Vmc = 13
        Me.DmsTextBox16.WordWrap = False
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(16, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 13)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Lease Co"
        Me.Label18.TextAlign = Nothing
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(371, 109)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Warranty Expiry"
        Me.Label15.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 6
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.Enabled = False
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(460, 109)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "CustomerDetails"
        Me.DmsTextBox13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 28
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.DmsTextBox13.Vmc = 14
        Me.DmsTextBox13.WordWrap = False
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(16, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Next MOT"
        Me.Label9.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 13)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Next Service"
        Me.Label8.TextAlign = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.pnlServiceAlertsOuter)
        Me.GroupBox1.Controls.Add(Me.DmsLookup6)
        Me.GroupBox1.Controls.Add(Me.btnChangeOwner)
        Me.GroupBox1.Controls.Add(Me.btnVrm)
        Me.GroupBox1.Controls.Add(Me.btnChangeBranch)
        Me.GroupBox1.Controls.Add(Me.txtBranch)
        Me.GroupBox1.Controls.Add(Me.lblBranch)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox12)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox11)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 175)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(720, 194)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.Text = "Vehicle Details"
        '
        'pnlServiceAlertsOuter
        '
        Me.pnlServiceAlertsOuter.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlServiceAlertsOuter.Appearance.Options.UseBackColor = True
        Me.pnlServiceAlertsOuter.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.pnlServiceAlertsOuter.Controls.Add(Me.dmsBtnServiceAlerts)
        Me.pnlServiceAlertsOuter.Controls.Add(Me.lblServiceAlerts)
        Me.pnlServiceAlertsOuter.Location = New System.Drawing.Point(461, 97)
        Me.pnlServiceAlertsOuter.Name = "pnlServiceAlertsOuter"
        Me.pnlServiceAlertsOuter.Size = New System.Drawing.Size(98, 59)
        Me.pnlServiceAlertsOuter.TabIndex = 77
        '
        'dmsBtnServiceAlerts
        '
        Me.dmsBtnServiceAlerts.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnServiceAlerts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnServiceAlerts.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnServiceAlerts.Appearance.Options.UseBackColor = True
        Me.dmsBtnServiceAlerts.Appearance.Options.UseFont = True
        Me.dmsBtnServiceAlerts.Appearance.Options.UseForeColor = True
        Me.dmsBtnServiceAlerts.DefaultButton = False
        Me.dmsBtnServiceAlerts.DmsDataControl = Nothing
        Me.dmsBtnServiceAlerts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnServiceAlerts.Location = New System.Drawing.Point(11, 29)
        Me.dmsBtnServiceAlerts.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnServiceAlerts.Name = "dmsBtnServiceAlerts"
        Me.dmsBtnServiceAlerts.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnServiceAlerts.TabIndex = 38
        Me.dmsBtnServiceAlerts.Text = "View"
        Me.dmsBtnServiceAlerts.UseVisualStyleBackColor = False
        '
        'lblServiceAlerts
        '
        Me.lblServiceAlerts.Appearance.ForeColor = System.Drawing.Color.Salmon
        Me.lblServiceAlerts.Appearance.Options.UseForeColor = True
        Me.lblServiceAlerts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblServiceAlerts.ImageAlign = Nothing
        Me.lblServiceAlerts.Location = New System.Drawing.Point(11, 9)
        Me.lblServiceAlerts.Name = "lblServiceAlerts"
        Me.lblServiceAlerts.Size = New System.Drawing.Size(75, 13)
        Me.lblServiceAlerts.TabIndex = 0
        Me.lblServiceAlerts.Text = "0 Service Alerts"
        Me.lblServiceAlerts.TextAlign = "MiddleCenter"
        '
        'DmsLookup6
        '
        Me.DmsLookup6.AllowCreate = False
        Me.DmsLookup6.Amc = 40
        Me.DmsLookup6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup6.Appearance.Options.UseFont = True
        Me.DmsLookup6.CacheResults = True
        Me.DmsLookup6.DefaultValue = ""
        Me.DmsLookup6.Description = Nothing
        Me.DmsLookup6.DmsDataControl = Nothing
        Me.DmsLookup6.DmsRecordName = "CustomerDetails"
        Me.DmsLookup6.IsCompany = False
        Me.DmsLookup6.Location = New System.Drawing.Point(198, 132)
        Me.DmsLookup6.LookupAmc = "1"
        Me.DmsLookup6.LookupData = ""
        Me.DmsLookup6.LookupFileName = "DMS.TEXT"
        Me.DmsLookup6.LookupItemName = "MILEAGE.UNITS"
        Me.DmsLookup6.Name = "DmsLookup6"
        Me.DmsLookup6.Size = New System.Drawing.Size(102, 24)
        Me.DmsLookup6.Svmc = 0
        Me.DmsLookup6.TabIndex = 76
        Me.DmsLookup6.TabStop = False
        Me.DmsLookup6.Value = Nothing
        Me.DmsLookup6.Vmc = 0
        '
        'btnChangeOwner
        '
        Me.btnChangeOwner.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnChangeOwner.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeOwner.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnChangeOwner.Appearance.Options.UseBackColor = True
        Me.btnChangeOwner.Appearance.Options.UseFont = True
        Me.btnChangeOwner.Appearance.Options.UseForeColor = True
        Me.btnChangeOwner.DefaultButton = False
        Me.btnChangeOwner.DmsDataControl = Nothing
        Me.btnChangeOwner.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeOwner.Location = New System.Drawing.Point(264, 29)
        Me.btnChangeOwner.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnChangeOwner.Name = "btnChangeOwner"
        Me.btnChangeOwner.Size = New System.Drawing.Size(88, 23)
        Me.btnChangeOwner.TabIndex = 38
        Me.btnChangeOwner.Text = "Change Owner"
        Me.btnChangeOwner.UseVisualStyleBackColor = False
        '
        'btnVrm
        '
        Me.btnVrm.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnVrm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVrm.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnVrm.Appearance.Options.UseBackColor = True
        Me.btnVrm.Appearance.Options.UseFont = True
        Me.btnVrm.Appearance.Options.UseForeColor = True
        Me.btnVrm.DefaultButton = False
        Me.btnVrm.DmsDataControl = Nothing
        Me.btnVrm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVrm.Location = New System.Drawing.Point(472, 167)
        Me.btnVrm.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnVrm.Name = "btnVrm"
        Me.btnVrm.Size = New System.Drawing.Size(75, 23)
        Me.btnVrm.TabIndex = 37
        Me.btnVrm.Text = "VRM"
        Me.btnVrm.UseVisualStyleBackColor = False
        '
        'btnChangeBranch
        '
        Me.btnChangeBranch.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnChangeBranch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeBranch.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnChangeBranch.Appearance.Options.UseBackColor = True
        Me.btnChangeBranch.Appearance.Options.UseFont = True
        Me.btnChangeBranch.Appearance.Options.UseForeColor = True
        Me.btnChangeBranch.DefaultButton = False
        Me.btnChangeBranch.DmsDataControl = Nothing
        Me.btnChangeBranch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeBranch.Location = New System.Drawing.Point(264, 160)
        Me.btnChangeBranch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnChangeBranch.Name = "btnChangeBranch"
        Me.btnChangeBranch.Size = New System.Drawing.Size(75, 23)
        Me.btnChangeBranch.TabIndex = 36
        Me.btnChangeBranch.Text = "Change"
        Me.btnChangeBranch.UseVisualStyleBackColor = False
        Me.btnChangeBranch.Visible = False
        '
        'txtBranch
        '
        Me.txtBranch.AIPrompt = ""
        Me.txtBranch.Amc = 28
        Me.txtBranch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBranch.Appearance.Options.UseFont = True
        Me.txtBranch.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtBranch.DmsDataControl = Nothing
        Me.txtBranch.HintText = ""
        Me.txtBranch.IsModified = False
        Me.txtBranch.IsSage = False
        Me.txtBranch.Location = New System.Drawing.Point(104, 159)
        Me.txtBranch.MultiLine = False
        Me.txtBranch.MultiLineSeperator = "ü"
        Me.txtBranch.Name = "txtBranch"
        Me.txtBranch.Padding = New System.Windows.Forms.Padding(1)
        Me.txtBranch.Password = False
        Me.txtBranch.ReadOnly = False
        Me.txtBranch.RecordName = "CustomerDetails"
        Me.txtBranch.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtBranch.SelectionStart = 0
        Me.txtBranch.Size = New System.Drawing.Size(144, 24)
        Me.txtBranch.Svmc = 0
        Me.txtBranch.TabIndex = 35
        Me.txtBranch.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.txtBranch.Visible = False
        Me.txtBranch.Vmc = 0
        Me.txtBranch.WordWrap = False
        '
        'lblBranch
        '
        Me.lblBranch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBranch.ImageAlign = Nothing
        Me.lblBranch.Location = New System.Drawing.Point(16, 161)
        Me.lblBranch.Name = "lblBranch"
        Me.lblBranch.Size = New System.Drawing.Size(33, 13)
        Me.lblBranch.TabIndex = 34
        Me.lblBranch.Text = "Branch"
        Me.lblBranch.TextAlign = Nothing
        Me.lblBranch.Visible = False
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 6
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(338, 132)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "CustomerDetails"
        Me.DmsTextBox12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 32
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.DmsTextBox12.Vmc = 11
        Me.DmsTextBox12.WordWrap = False
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(316, 129)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(12, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "on"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 6
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(104, 134)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "CustomerDetails"
        Me.DmsTextBox11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 30
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox11.Vmc = 10
        Me.DmsTextBox11.WordWrap = False
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(16, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Mileage"
        Me.Label13.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 6
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(104, 110)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = True
        Me.DmsTextBox10.RecordName = "CustomerDetails"
        Me.DmsTextBox10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 28
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.dtDate
        Me.DmsTextBox10.Vmc = 12
        Me.DmsTextBox10.WordWrap = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(16, 110)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Reg Date"
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 6
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(104, 86)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = True
        Me.DmsTextBox9.RecordName = "CustomerDetails"
        Me.DmsTextBox9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(188, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 26
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox9.Vmc = 17
        Me.DmsTextBox9.WordWrap = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(16, 86)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Chassis No"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 2
        Me.DmsTextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(104, 55)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = True
        Me.DmsTextBox8.RecordName = "Temp"
        Me.DmsTextBox8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(600, 30)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 24
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(16, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Vehicle"
        Me.Label10.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Reg No"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 6
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(104, 31)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = True
        Me.DmsTextBox5.RecordName = "CustomerDetails"
        Me.DmsTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(136, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 22
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox5.Vmc = 3
        Me.DmsTextBox5.WordWrap = False
        '
        'btnGotoRequests
        '
        Me.btnGotoRequests.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGotoRequests.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnGotoRequests.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnGotoRequests.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGotoRequests.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnGotoRequests.Appearance.Options.UseBackColor = True
        Me.btnGotoRequests.Appearance.Options.UseBorderColor = True
        Me.btnGotoRequests.Appearance.Options.UseFont = True
        Me.btnGotoRequests.Appearance.Options.UseForeColor = True
        Me.btnGotoRequests.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnGotoRequests.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnGotoRequests.AppearanceHovered.Options.UseBackColor = True
        Me.btnGotoRequests.AppearanceHovered.Options.UseForeColor = True
        Me.btnGotoRequests.DefaultButton = True
        Me.btnGotoRequests.DmsDataControl = Nothing
        Me.btnGotoRequests.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGotoRequests.Location = New System.Drawing.Point(736, 587)
        Me.btnGotoRequests.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnGotoRequests.Name = "btnGotoRequests"
        Me.btnGotoRequests.Size = New System.Drawing.Size(582, 37)
        Me.btnGotoRequests.TabIndex = 19
        Me.btnGotoRequests.Text = "Requests"
        Me.btnGotoRequests.UseVisualStyleBackColor = False
        '
        'tabRequests
        '
        Me.tabRequests.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabRequests.Appearance.PageClient.Options.UseBackColor = True
        Me.tabRequests.Controls.Add(Me.BtnRemoveRequest)
        Me.tabRequests.Controls.Add(Me.DmsTextBox14)
        Me.tabRequests.Controls.Add(Me.Label16)
        Me.tabRequests.Controls.Add(Me.Label2)
        Me.tabRequests.Controls.Add(Me.btnAddRequest)
        Me.tabRequests.Controls.Add(Me.tblRequests)
        Me.tabRequests.Name = "tabRequests"
        Me.tabRequests.Size = New System.Drawing.Size(1328, 634)
        Me.tabRequests.Text = "Requests"
        '
        'BtnRemoveRequest
        '
        Me.BtnRemoveRequest.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnRemoveRequest.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRemoveRequest.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnRemoveRequest.Appearance.Options.UseBackColor = True
        Me.BtnRemoveRequest.Appearance.Options.UseFont = True
        Me.BtnRemoveRequest.Appearance.Options.UseForeColor = True
        Me.BtnRemoveRequest.DefaultButton = False
        Me.BtnRemoveRequest.DmsDataControl = Nothing
        Me.BtnRemoveRequest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRemoveRequest.Location = New System.Drawing.Point(557, 65)
        Me.BtnRemoveRequest.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnRemoveRequest.Name = "BtnRemoveRequest"
        Me.BtnRemoveRequest.Size = New System.Drawing.Size(97, 31)
        Me.BtnRemoveRequest.TabIndex = 37
        Me.BtnRemoveRequest.Text = "Remove Request"
        Me.BtnRemoveRequest.UseVisualStyleBackColor = False
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 23
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(109, 148)
        Me.DmsTextBox14.MultiLine = True
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "Jobcard"
        Me.DmsTextBox14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(432, 96)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 36
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox14.Vmc = 0
        Me.DmsTextBox14.WordWrap = False
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(21, 148)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(74, 13)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Job Card Notes"
        Me.Label16.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(21, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Requests"
        Me.Label2.TextAlign = Nothing
        '
        'btnAddRequest
        '
        Me.btnAddRequest.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddRequest.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddRequest.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddRequest.Appearance.Options.UseBackColor = True
        Me.btnAddRequest.Appearance.Options.UseFont = True
        Me.btnAddRequest.Appearance.Options.UseForeColor = True
        Me.btnAddRequest.DefaultButton = False
        Me.btnAddRequest.DmsDataControl = Nothing
        Me.btnAddRequest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddRequest.Location = New System.Drawing.Point(557, 28)
        Me.btnAddRequest.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddRequest.Name = "btnAddRequest"
        Me.btnAddRequest.Size = New System.Drawing.Size(97, 31)
        Me.btnAddRequest.TabIndex = 33
        Me.btnAddRequest.Text = "Add Request"
        Me.btnAddRequest.UseVisualStyleBackColor = False
        '
        'tblRequests
        '
        Me.tblRequests.AllowManualSort = False
        Me.tblRequests.AllowMultiSelect = False
        Me.tblRequests.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblRequests.Appearance.Options.UseFont = True
        Me.tblRequests.Backcolor = System.Drawing.SystemColors.Window
        Me.tblRequests.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblRequests.CacheResults = False
        Me.tblRequests.Checked = False
        Me.tblRequests.Cols = 0
        Me.tblRequests.ColumnAutoSize = True
        Me.tblRequests.DmsDataControl = Nothing
        Me.tblRequests.Location = New System.Drawing.Point(109, 20)
        Me.tblRequests.Name = "tblRequests"
        Me.tblRequests.NoRefresh = False
        Me.tblRequests.Size = New System.Drawing.Size(432, 104)
        Me.tblRequests.TabIndex = 32
        Me.tblRequests.TableStyle = DorleVo.DmsTable.Style.Columns
        '
        'tabContact
        '
        Me.tabContact.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabContact.Appearance.PageClient.Options.UseBackColor = True
        Me.tabContact.Name = "tabContact"
        Me.tabContact.Size = New System.Drawing.Size(1328, 634)
        Me.tabContact.Text = "Contact"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.DmsNewFileLibraryForm1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1328, 634)
        Me.XtraTabPage1.Text = "Documents"
        '
        'DmsNewFileLibraryForm1
        '
        Me.DmsNewFileLibraryForm1.DefaultDescription = Nothing
        Me.DmsNewFileLibraryForm1.DescriptionWidth = 172
        Me.DmsNewFileLibraryForm1.DisplayFirstDocument = False
        Me.DmsNewFileLibraryForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DmsNewFileLibraryForm1.FileContext = DorleVo.DmsNewFileLibraryForm.NavigatorFile.nfDownloads
        Me.DmsNewFileLibraryForm1.Location = New System.Drawing.Point(0, 0)
        Me.DmsNewFileLibraryForm1.Name = "DmsNewFileLibraryForm1"
        Me.DmsNewFileLibraryForm1.Size = New System.Drawing.Size(1328, 634)
        Me.DmsNewFileLibraryForm1.TabIndex = 0
        Me.DmsNewFileLibraryForm1.TypeWidth = 60
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseBorderColor = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.Appearance.Options.UseTextOptions = True
        Me.DmsButton2.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton2.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton2.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.Location = New System.Drawing.Point(10, 15)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(90, 23)
        Me.DmsButton2.TabIndex = 0
        Me.DmsButton2.Text = "Add document"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton4
        '
        Me.DmsButton4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton4.Appearance.Options.UseBackColor = True
        Me.DmsButton4.Appearance.Options.UseBorderColor = True
        Me.DmsButton4.Appearance.Options.UseForeColor = True
        Me.DmsButton4.Appearance.Options.UseTextOptions = True
        Me.DmsButton4.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton4.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton4.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton4.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton4.DefaultButton = False
        Me.DmsButton4.DmsDataControl = Nothing
        Me.DmsButton4.Location = New System.Drawing.Point(129, 15)
        Me.DmsButton4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DmsButton4.Name = "DmsButton4"
        Me.DmsButton4.Size = New System.Drawing.Size(90, 23)
        Me.DmsButton4.TabIndex = 1
        Me.DmsButton4.Text = "Add document"
        Me.DmsButton4.UseVisualStyleBackColor = False
        '
        'frmCreateAppointment
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 694)
        Me.Controls.Add(Me.TabControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmCreateAppointment.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCreateAppointment.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmCreateAppointment"
        Me.Text = "Create Appointment [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabDiary.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.groupSMS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupSMS.ResumeLayout(False)
        Me.groupSMS.PerformLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Timing.ResumeLayout(False)
        Me.tabCustomer.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.ServicePlan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ServicePlan.ResumeLayout(False)
        Me.ServicePlan.PerformLayout()
        CType(Me.GroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.grpMaintenance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMaintenance.ResumeLayout(False)
        Me.grpMaintenance.PerformLayout()
        CType(Me.gpbTacho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTacho.ResumeLayout(False)
        Me.gpbTacho.PerformLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pnlServiceAlertsOuter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlServiceAlertsOuter.ResumeLayout(False)
        Me.pnlServiceAlertsOuter.PerformLayout()
        Me.tabRequests.ResumeLayout(False)
        Me.tabRequests.PerformLayout()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
