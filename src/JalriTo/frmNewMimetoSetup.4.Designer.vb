Partial Class frmNewMimetoSetup
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewMimetoSetup))
        Me.lvwBranches = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.lblBranchInfo = New System.Windows.Forms.Label()
        Me.boxJangomail = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lvwJangoGroups = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lkupEmailPriority = New DorleVo.DmsLookup()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtImageRef = New DorleVo.DmsTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkEmailsOpened = New System.Windows.Forms.CheckBox()
        Me.chkUrlClicks = New System.Windows.Forms.CheckBox()
        Me.chkReadReceipt = New System.Windows.Forms.CheckBox()
        Me.txtReplyTo = New DorleVo.DmsTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtBCC = New DorleVo.DmsTextBox()
        Me.txtCC = New DorleVo.DmsTextBox()
        Me.lblBCC = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtJMPassword = New DorleVo.DmsTextBox()
        Me.txtJMUserID = New DorleVo.DmsTextBox()
        Me.txtJMUsername = New DorleVo.DmsTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtGlobalLead = New DorleVo.DmsTextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.boxOnlineBooking = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtApiKey = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtOnlineText = New DorleVo.DmsTextBox()
        Me.txtOnlineUrl = New DorleVo.DmsTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnClose = New DorleVo.DmsButton()
        Me.boxMethods = New System.Windows.Forms.GroupBox()
        Me.chkUpdateMimetoMethods = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSvcDown = New DorleVo.DmsButton()
        Me.btnSvcUp = New DorleVo.DmsButton()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lvwMethodsServiceMot = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnPmiDown = New DorleVo.DmsButton()
        Me.btnPmiUp = New DorleVo.DmsButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lvwMethodsPmi = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnVosaDown = New DorleVo.DmsButton()
        Me.btnVosaUp = New DorleVo.DmsButton()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lvwMethodsVosa = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnTachoDown = New DorleVo.DmsButton()
        Me.btnTachoUp = New DorleVo.DmsButton()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lvwTacho = New System.Windows.Forms.ListView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.boxPrinting = New System.Windows.Forms.GroupBox()
        Me.boxManualPrint = New System.Windows.Forms.GroupBox()
        Me.btnAddManualTemplate = New DorleVo.DmsButton()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cboManualPrintVosa = New System.Windows.Forms.ComboBox()
        Me.cboManualPrintPmi = New System.Windows.Forms.ComboBox()
        Me.cboManualPrintVhc = New System.Windows.Forms.ComboBox()
        Me.cboManualPrintMot = New System.Windows.Forms.ComboBox()
        Me.cboManualPrintService = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtLocalPrintTemplateDir = New DorleVo.DmsTextBox()
        Me.boxSms = New System.Windows.Forms.GroupBox()
        Me.lblSmsField = New System.Windows.Forms.Label()
        Me.boxSmsTest = New System.Windows.Forms.GroupBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.txtSmsTestMobileNumber = New DorleVo.DmsTextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.btnAddSmsField = New DorleVo.DmsButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lvwSmsFields = New System.Windows.Forms.ListView()
        Me.lblSmsMsgType = New System.Windows.Forms.Label()
        Me.txtSmsTemplate = New DorleVo.DmsTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lvwSmsTypes = New System.Windows.Forms.ListView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnC2MTemplates = New DorleVo.DmsButton()
        Me.txtC2MEmailOnError = New DorleVo.DmsTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtC2MEmailOnSuccess = New DorleVo.DmsTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtC2MPassword = New DorleVo.DmsTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtC2MUser = New DorleVo.DmsTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtC2MMaxSpend = New DorleVo.DmsTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtC2MTemplateDir = New DorleVo.DmsTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TabControl2 = New DorleVo.NavTabControl()
        Me.TabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.DmsEndDate = New DorleVo.DmsTextBox()
        Me.DmsStartDate = New DorleVo.DmsTextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.boxJangomail.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.boxOnlineBooking.SuspendLayout()
        Me.boxMethods.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.boxPrinting.SuspendLayout()
        Me.boxManualPrint.SuspendLayout()
        Me.boxSms.SuspendLayout()
        Me.boxSmsTest.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 704)
        Me.StatusBar1.Size = New System.Drawing.Size(1008, 24)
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
        Me.imgIcons.Images.SetKeyName(23, "")
        Me.imgIcons.Images.SetKeyName(24, "")
        Me.imgIcons.Images.SetKeyName(25, "")
        Me.imgIcons.Images.SetKeyName(26, "")
        '
        'lvwBranches
        '
        Me.lvwBranches.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwBranches.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvwBranches.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvwBranches.FullRowSelect = True
        Me.lvwBranches.Location = New System.Drawing.Point(8, 24)
        Me.lvwBranches.MultiSelect = False
        Me.lvwBranches.Name = "lvwBranches"
        Me.lvwBranches.Size = New System.Drawing.Size(376, 190)
        Me.lvwBranches.TabIndex = 1
        Me.lvwBranches.UseCompatibleStateImageBehavior = False
        Me.lvwBranches.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Branch Number"
        Me.ColumnHeader1.Width = 96
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Name"
        Me.ColumnHeader2.Width = 239
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = True
        Me.btnSave.Enabled = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(840, 672)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.Enabled = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(752, 672)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lblBranchInfo
        '
        Me.lblBranchInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBranchInfo.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblBranchInfo.Location = New System.Drawing.Point(42, 224)
        Me.lblBranchInfo.Name = "lblBranchInfo"
        Me.lblBranchInfo.Size = New System.Drawing.Size(344, 16)
        Me.lblBranchInfo.TabIndex = 4
        Me.lblBranchInfo.Text = "Double-Click an item to load and edit"
        Me.lblBranchInfo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'boxJangomail
        '
        Me.boxJangomail.Controls.Add(Me.Label24)
        Me.boxJangomail.Controls.Add(Me.lvwJangoGroups)
        Me.boxJangomail.Controls.Add(Me.Label15)
        Me.boxJangomail.Controls.Add(Me.DmsLookup1)
        Me.boxJangomail.Controls.Add(Me.Label11)
        Me.boxJangomail.Controls.Add(Me.lkupEmailPriority)
        Me.boxJangomail.Controls.Add(Me.Label10)
        Me.boxJangomail.Controls.Add(Me.txtImageRef)
        Me.boxJangomail.Controls.Add(Me.Label5)
        Me.boxJangomail.Controls.Add(Me.chkEmailsOpened)
        Me.boxJangomail.Controls.Add(Me.chkUrlClicks)
        Me.boxJangomail.Controls.Add(Me.chkReadReceipt)
        Me.boxJangomail.Controls.Add(Me.txtReplyTo)
        Me.boxJangomail.Controls.Add(Me.Label8)
        Me.boxJangomail.Controls.Add(Me.txtBCC)
        Me.boxJangomail.Controls.Add(Me.txtCC)
        Me.boxJangomail.Controls.Add(Me.lblBCC)
        Me.boxJangomail.Controls.Add(Me.Label4)
        Me.boxJangomail.Controls.Add(Me.Label3)
        Me.boxJangomail.Controls.Add(Me.Label2)
        Me.boxJangomail.Controls.Add(Me.txtJMPassword)
        Me.boxJangomail.Controls.Add(Me.txtJMUserID)
        Me.boxJangomail.Controls.Add(Me.txtJMUsername)
        Me.boxJangomail.Controls.Add(Me.Label1)
        Me.boxJangomail.Enabled = False
        Me.boxJangomail.Location = New System.Drawing.Point(8, 8)
        Me.boxJangomail.Name = "boxJangomail"
        Me.boxJangomail.Size = New System.Drawing.Size(968, 334)
        Me.boxJangomail.TabIndex = 5
        Me.boxJangomail.TabStop = False
        Me.boxJangomail.Text = "Remote Transactional Email Settings"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label24.Location = New System.Drawing.Point(72, 312)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(344, 16)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "Double-Click a group item to edit the email template"
        '
        'lvwJangoGroups
        '
        Me.lvwJangoGroups.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwJangoGroups.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.lvwJangoGroups.FullRowSelect = True
        Me.lvwJangoGroups.Location = New System.Drawing.Point(72, 184)
        Me.lvwJangoGroups.MultiSelect = False
        Me.lvwJangoGroups.Name = "lvwJangoGroups"
        Me.lvwJangoGroups.Size = New System.Drawing.Size(344, 120)
        Me.lvwJangoGroups.TabIndex = 17
        Me.lvwJangoGroups.UseCompatibleStateImageBehavior = False
        Me.lvwJangoGroups.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Name"
        Me.ColumnHeader9.Width = 110
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Online"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 87
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "ID"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader12.Width = 117
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label15.Location = New System.Drawing.Point(72, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 16)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Groups"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 15
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = New String() {"Bit7", "Base64", "Quoted Printable"}
        Me.DmsLookup1.DmsRecordName = "parameters"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(600, 128)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(120, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 14
        Me.DmsLookup1.Value = New String() {"0", "1", "2"}
        Me.DmsLookup1.Vmc = 0
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label11.Location = New System.Drawing.Point(544, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Encoding"
        '
        'lkupEmailPriority
        '
        Me.lkupEmailPriority.AllowCreate = False
        Me.lkupEmailPriority.Amc = 14
        Me.lkupEmailPriority.DefaultValue = Nothing
        Me.lkupEmailPriority.Description = New String() {"Low", "Medium", "High"}
        Me.lkupEmailPriority.DmsRecordName = "parameters"
        Me.lkupEmailPriority.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkupEmailPriority.IsCompany = False
        Me.lkupEmailPriority.Location = New System.Drawing.Point(440, 128)
        Me.lkupEmailPriority.LookupAmc = "0"
        Me.lkupEmailPriority.LookupFileName = "PROFILE.TABLES"
        Me.lkupEmailPriority.LookupItemName = Nothing
        Me.lkupEmailPriority.Name = "lkupEmailPriority"
        Me.lkupEmailPriority.Size = New System.Drawing.Size(88, 24)
        Me.lkupEmailPriority.Svmc = 0
        Me.lkupEmailPriority.TabIndex = 12
        Me.lkupEmailPriority.Value = New String() {"0", "1", "2"}
        Me.lkupEmailPriority.Vmc = 0
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label10.Location = New System.Drawing.Point(376, 128)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 16)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Priority"
        '
        'txtImageRef
        '
        Me.txtImageRef.Amc = 13
        Me.txtImageRef.BackColor = System.Drawing.Color.Transparent
        Me.txtImageRef.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImageRef.IsSage = False
        Me.txtImageRef.Location = New System.Drawing.Point(72, 128)
        Me.txtImageRef.MultiLine = False
        Me.txtImageRef.MultiLineSeperator = "ü"
        Me.txtImageRef.Name = "txtImageRef"
        Me.txtImageRef.Password = False
        Me.txtImageRef.RecordName = "parameters"
        Me.txtImageRef.SelectionStart = 0
        Me.txtImageRef.Size = New System.Drawing.Size(280, 24)
        Me.txtImageRef.Svmc = 0
        Me.txtImageRef.TabIndex = 7
        Me.txtImageRef.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtImageRef.Vmc = 0
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label5.Location = New System.Drawing.Point(8, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Image Ref"
        '
        'chkEmailsOpened
        '
        Me.chkEmailsOpened.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEmailsOpened.Location = New System.Drawing.Point(528, 56)
        Me.chkEmailsOpened.Name = "chkEmailsOpened"
        Me.chkEmailsOpened.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkEmailsOpened.Size = New System.Drawing.Size(136, 16)
        Me.chkEmailsOpened.TabIndex = 9
        Me.chkEmailsOpened.Text = "Track Email Opened"
        Me.chkEmailsOpened.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkUrlClicks
        '
        Me.chkUrlClicks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkUrlClicks.Location = New System.Drawing.Point(528, 80)
        Me.chkUrlClicks.Name = "chkUrlClicks"
        Me.chkUrlClicks.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkUrlClicks.Size = New System.Drawing.Size(136, 16)
        Me.chkUrlClicks.TabIndex = 10
        Me.chkUrlClicks.Text = "Track URL Clicks"
        Me.chkUrlClicks.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkReadReceipt
        '
        Me.chkReadReceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkReadReceipt.Location = New System.Drawing.Point(528, 32)
        Me.chkReadReceipt.Name = "chkReadReceipt"
        Me.chkReadReceipt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkReadReceipt.Size = New System.Drawing.Size(136, 16)
        Me.chkReadReceipt.TabIndex = 8
        Me.chkReadReceipt.Text = "Send Read Recipt"
        Me.chkReadReceipt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtReplyTo
        '
        Me.txtReplyTo.Amc = 5
        Me.txtReplyTo.BackColor = System.Drawing.Color.Transparent
        Me.txtReplyTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReplyTo.IsSage = False
        Me.txtReplyTo.Location = New System.Drawing.Point(264, 32)
        Me.txtReplyTo.MultiLine = False
        Me.txtReplyTo.MultiLineSeperator = "ü"
        Me.txtReplyTo.Name = "txtReplyTo"
        Me.txtReplyTo.Password = False
        Me.txtReplyTo.RecordName = "parameters"
        Me.txtReplyTo.SelectionStart = 0
        Me.txtReplyTo.Size = New System.Drawing.Size(240, 24)
        Me.txtReplyTo.Svmc = 0
        Me.txtReplyTo.TabIndex = 9
        Me.txtReplyTo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtReplyTo.Vmc = 0
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label8.Location = New System.Drawing.Point(200, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 16)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Reply To"
        '
        'txtBCC
        '
        Me.txtBCC.Amc = 7
        Me.txtBCC.BackColor = System.Drawing.Color.Transparent
        Me.txtBCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCC.IsSage = False
        Me.txtBCC.Location = New System.Drawing.Point(264, 96)
        Me.txtBCC.MultiLine = False
        Me.txtBCC.MultiLineSeperator = "ü"
        Me.txtBCC.Name = "txtBCC"
        Me.txtBCC.Password = False
        Me.txtBCC.RecordName = "parameters"
        Me.txtBCC.SelectionStart = 0
        Me.txtBCC.Size = New System.Drawing.Size(240, 24)
        Me.txtBCC.Svmc = 0
        Me.txtBCC.TabIndex = 6
        Me.txtBCC.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtBCC.Vmc = 0
        '
        'txtCC
        '
        Me.txtCC.Amc = 6
        Me.txtCC.BackColor = System.Drawing.Color.Transparent
        Me.txtCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCC.IsSage = False
        Me.txtCC.Location = New System.Drawing.Point(264, 64)
        Me.txtCC.MultiLine = False
        Me.txtCC.MultiLineSeperator = "ü"
        Me.txtCC.Name = "txtCC"
        Me.txtCC.Password = False
        Me.txtCC.RecordName = "parameters"
        Me.txtCC.SelectionStart = 0
        Me.txtCC.Size = New System.Drawing.Size(240, 24)
        Me.txtCC.Svmc = 0
        Me.txtCC.TabIndex = 5
        Me.txtCC.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtCC.Vmc = 0
        '
        'lblBCC
        '
        Me.lblBCC.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblBCC.Location = New System.Drawing.Point(200, 96)
        Me.lblBCC.Name = "lblBCC"
        Me.lblBCC.Size = New System.Drawing.Size(64, 16)
        Me.lblBCC.TabIndex = 7
        Me.lblBCC.Text = "BCC Email"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.Location = New System.Drawing.Point(200, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "CC Email"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Password"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "User ID"
        '
        'txtJMPassword
        '
        Me.txtJMPassword.Amc = 4
        Me.txtJMPassword.BackColor = System.Drawing.Color.Transparent
        Me.txtJMPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJMPassword.IsSage = False
        Me.txtJMPassword.Location = New System.Drawing.Point(72, 96)
        Me.txtJMPassword.MultiLine = False
        Me.txtJMPassword.MultiLineSeperator = "ü"
        Me.txtJMPassword.Name = "txtJMPassword"
        Me.txtJMPassword.Password = False
        Me.txtJMPassword.RecordName = "parameters"
        Me.txtJMPassword.SelectionStart = 0
        Me.txtJMPassword.Size = New System.Drawing.Size(112, 24)
        Me.txtJMPassword.Svmc = 0
        Me.txtJMPassword.TabIndex = 4
        Me.txtJMPassword.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtJMPassword.Vmc = 0
        '
        'txtJMUserID
        '
        Me.txtJMUserID.Amc = 3
        Me.txtJMUserID.BackColor = System.Drawing.Color.Transparent
        Me.txtJMUserID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJMUserID.IsSage = False
        Me.txtJMUserID.Location = New System.Drawing.Point(72, 64)
        Me.txtJMUserID.MultiLine = False
        Me.txtJMUserID.MultiLineSeperator = "ü"
        Me.txtJMUserID.Name = "txtJMUserID"
        Me.txtJMUserID.Password = False
        Me.txtJMUserID.RecordName = "parameters"
        Me.txtJMUserID.SelectionStart = 0
        Me.txtJMUserID.Size = New System.Drawing.Size(112, 24)
        Me.txtJMUserID.Svmc = 0
        Me.txtJMUserID.TabIndex = 3
        Me.txtJMUserID.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtJMUserID.Vmc = 0
        '
        'txtJMUsername
        '
        Me.txtJMUsername.Amc = 2
        Me.txtJMUsername.BackColor = System.Drawing.Color.Transparent
        Me.txtJMUsername.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJMUsername.IsSage = False
        Me.txtJMUsername.Location = New System.Drawing.Point(72, 32)
        Me.txtJMUsername.MultiLine = False
        Me.txtJMUsername.MultiLineSeperator = "ü"
        Me.txtJMUsername.Name = "txtJMUsername"
        Me.txtJMUsername.Password = False
        Me.txtJMUsername.RecordName = "parameters"
        Me.txtJMUsername.SelectionStart = 0
        Me.txtJMUsername.Size = New System.Drawing.Size(112, 24)
        Me.txtJMUsername.Svmc = 0
        Me.txtJMUsername.TabIndex = 2
        Me.txtJMUsername.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtJMUsername.Vmc = 0
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Username"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtGlobalLead)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.lvwBranches)
        Me.GroupBox2.Controls.Add(Me.lblBranchInfo)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(392, 266)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Branch Selection"
        '
        'txtGlobalLead
        '
        Me.txtGlobalLead.Amc = 1
        Me.txtGlobalLead.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtGlobalLead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGlobalLead.IsSage = False
        Me.txtGlobalLead.Location = New System.Drawing.Point(99, 225)
        Me.txtGlobalLead.MultiLine = False
        Me.txtGlobalLead.MultiLineSeperator = "ü"
        Me.txtGlobalLead.Name = "txtGlobalLead"
        Me.txtGlobalLead.Password = False
        Me.txtGlobalLead.RecordName = "global"
        Me.txtGlobalLead.SelectionStart = 0
        Me.txtGlobalLead.Size = New System.Drawing.Size(51, 24)
        Me.txtGlobalLead.Svmc = 0
        Me.txtGlobalLead.TabIndex = 6
        Me.txtGlobalLead.Type = DorleVo.DmsTextBox.DataType.[Integer]
        Me.txtGlobalLead.Vmc = 0
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label37.Location = New System.Drawing.Point(8, 225)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(103, 16)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "Global Lead Days"
        '
        'boxOnlineBooking
        '
        Me.boxOnlineBooking.Controls.Add(Me.Label25)
        Me.boxOnlineBooking.Controls.Add(Me.txtApiKey)
        Me.boxOnlineBooking.Controls.Add(Me.Label9)
        Me.boxOnlineBooking.Controls.Add(Me.txtOnlineText)
        Me.boxOnlineBooking.Controls.Add(Me.txtOnlineUrl)
        Me.boxOnlineBooking.Controls.Add(Me.Label7)
        Me.boxOnlineBooking.Controls.Add(Me.Label6)
        Me.boxOnlineBooking.Enabled = False
        Me.boxOnlineBooking.Location = New System.Drawing.Point(8, 8)
        Me.boxOnlineBooking.Name = "boxOnlineBooking"
        Me.boxOnlineBooking.Size = New System.Drawing.Size(528, 328)
        Me.boxOnlineBooking.TabIndex = 7
        Me.boxOnlineBooking.TabStop = False
        Me.boxOnlineBooking.Text = "Online Booking Settings"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label25.Location = New System.Drawing.Point(72, 88)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(440, 16)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "You can set a specific link text value in the email template editor"
        '
        'txtApiKey
        '
        Me.txtApiKey.BackColor = System.Drawing.SystemColors.Info
        Me.txtApiKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtApiKey.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApiKey.Location = New System.Drawing.Point(72, 128)
        Me.txtApiKey.Multiline = True
        Me.txtApiKey.Name = "txtApiKey"
        Me.txtApiKey.ReadOnly = True
        Me.txtApiKey.Size = New System.Drawing.Size(440, 40)
        Me.txtApiKey.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label9.Location = New System.Drawing.Point(8, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 16)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "API Key"
        '
        'txtOnlineText
        '
        Me.txtOnlineText.Amc = 9
        Me.txtOnlineText.BackColor = System.Drawing.Color.Transparent
        Me.txtOnlineText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOnlineText.IsSage = False
        Me.txtOnlineText.Location = New System.Drawing.Point(72, 64)
        Me.txtOnlineText.MultiLine = False
        Me.txtOnlineText.MultiLineSeperator = "ü"
        Me.txtOnlineText.Name = "txtOnlineText"
        Me.txtOnlineText.Password = False
        Me.txtOnlineText.RecordName = "parameters"
        Me.txtOnlineText.SelectionStart = 0
        Me.txtOnlineText.Size = New System.Drawing.Size(440, 24)
        Me.txtOnlineText.Svmc = 0
        Me.txtOnlineText.TabIndex = 17
        Me.txtOnlineText.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtOnlineText.Vmc = 0
        '
        'txtOnlineUrl
        '
        Me.txtOnlineUrl.Amc = 8
        Me.txtOnlineUrl.BackColor = System.Drawing.Color.Transparent
        Me.txtOnlineUrl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOnlineUrl.IsSage = False
        Me.txtOnlineUrl.Location = New System.Drawing.Point(72, 32)
        Me.txtOnlineUrl.MultiLine = False
        Me.txtOnlineUrl.MultiLineSeperator = "ü"
        Me.txtOnlineUrl.Name = "txtOnlineUrl"
        Me.txtOnlineUrl.Password = False
        Me.txtOnlineUrl.RecordName = "parameters"
        Me.txtOnlineUrl.SelectionStart = 0
        Me.txtOnlineUrl.Size = New System.Drawing.Size(440, 24)
        Me.txtOnlineUrl.Svmc = 0
        Me.txtOnlineUrl.TabIndex = 16
        Me.txtOnlineUrl.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtOnlineUrl.Vmc = 0
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(8, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 16)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Link Text"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(8, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Site URL"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(928, 672)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'boxMethods
        '
        Me.boxMethods.Controls.Add(Me.chkUpdateMimetoMethods)
        Me.boxMethods.Controls.Add(Me.TabControl1)
        Me.boxMethods.Enabled = False
        Me.boxMethods.Location = New System.Drawing.Point(408, 8)
        Me.boxMethods.Name = "boxMethods"
        Me.boxMethods.Size = New System.Drawing.Size(592, 266)
        Me.boxMethods.TabIndex = 9
        Me.boxMethods.TabStop = False
        Me.boxMethods.Text = "Contact Methods"
        '
        'chkUpdateMimetoMethods
        '
        Me.chkUpdateMimetoMethods.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkUpdateMimetoMethods.Location = New System.Drawing.Point(388, 244)
        Me.chkUpdateMimetoMethods.Name = "chkUpdateMimetoMethods"
        Me.chkUpdateMimetoMethods.Size = New System.Drawing.Size(184, 16)
        Me.chkUpdateMimetoMethods.TabIndex = 21
        Me.chkUpdateMimetoMethods.Text = "Update branch MIMETO records"
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(8, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(568, 216)
        Me.TabControl1.TabIndex = 18
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage9})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnSvcDown)
        Me.TabPage1.Controls.Add(Me.btnSvcUp)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.lvwMethodsServiceMot)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(562, 188)
        Me.TabPage1.Text = "Service, MOT and VHC"
        '
        'btnSvcDown
        '
        Me.btnSvcDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSvcDown.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSvcDown.Appearance.Options.UseFont = True
        Me.btnSvcDown.DefaultButton = False
        Me.btnSvcDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSvcDown.Location = New System.Drawing.Point(450, 118)
        Me.btnSvcDown.Name = "btnSvcDown"
        Me.btnSvcDown.Size = New System.Drawing.Size(75, 23)
        Me.btnSvcDown.TabIndex = 21
        Me.btnSvcDown.Text = "Move Down"
        Me.btnSvcDown.UseVisualStyleBackColor = False
        '
        'btnSvcUp
        '
        Me.btnSvcUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSvcUp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSvcUp.Appearance.Options.UseFont = True
        Me.btnSvcUp.DefaultButton = False
        Me.btnSvcUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSvcUp.Location = New System.Drawing.Point(450, 86)
        Me.btnSvcUp.Name = "btnSvcUp"
        Me.btnSvcUp.Size = New System.Drawing.Size(75, 23)
        Me.btnSvcUp.TabIndex = 20
        Me.btnSvcUp.Text = "Move Up"
        Me.btnSvcUp.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label26.Location = New System.Drawing.Point(8, 171)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(424, 17)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "Double-Click a method item to edit"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label12.Location = New System.Drawing.Point(8, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(296, 16)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Service, MOT and Vehicle Health Check"
        '
        'lvwMethodsServiceMot
        '
        Me.lvwMethodsServiceMot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwMethodsServiceMot.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader13, Me.ColumnHeader14})
        Me.lvwMethodsServiceMot.FullRowSelect = True
        Me.lvwMethodsServiceMot.Location = New System.Drawing.Point(8, 32)
        Me.lvwMethodsServiceMot.MultiSelect = False
        Me.lvwMethodsServiceMot.Name = "lvwMethodsServiceMot"
        Me.lvwMethodsServiceMot.Size = New System.Drawing.Size(424, 136)
        Me.lvwMethodsServiceMot.TabIndex = 15
        Me.lvwMethodsServiceMot.UseCompatibleStateImageBehavior = False
        Me.lvwMethodsServiceMot.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Code"
        Me.ColumnHeader3.Width = 54
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Description"
        Me.ColumnHeader4.Width = 153
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Lead Days"
        Me.ColumnHeader13.Width = 75
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Active"
        Me.ColumnHeader14.Width = 65
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.btnPmiDown)
        Me.TabPage2.Controls.Add(Me.btnPmiUp)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.lvwMethodsPmi)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(562, 188)
        Me.TabPage2.Text = "PMI"
        '
        'btnPmiDown
        '
        Me.btnPmiDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPmiDown.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPmiDown.Appearance.Options.UseFont = True
        Me.btnPmiDown.DefaultButton = False
        Me.btnPmiDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPmiDown.Location = New System.Drawing.Point(450, 118)
        Me.btnPmiDown.Name = "btnPmiDown"
        Me.btnPmiDown.Size = New System.Drawing.Size(75, 23)
        Me.btnPmiDown.TabIndex = 22
        Me.btnPmiDown.Text = "Move Down"
        Me.btnPmiDown.UseVisualStyleBackColor = False
        '
        'btnPmiUp
        '
        Me.btnPmiUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPmiUp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPmiUp.Appearance.Options.UseFont = True
        Me.btnPmiUp.DefaultButton = False
        Me.btnPmiUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPmiUp.Location = New System.Drawing.Point(450, 86)
        Me.btnPmiUp.Name = "btnPmiUp"
        Me.btnPmiUp.Size = New System.Drawing.Size(75, 23)
        Me.btnPmiUp.TabIndex = 21
        Me.btnPmiUp.Text = "Move Up"
        Me.btnPmiUp.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label27.Location = New System.Drawing.Point(8, 144)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(344, 16)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "Double-Click a method item to edit"
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label13.Location = New System.Drawing.Point(8, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(272, 16)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Preventative Maintenance Inspection"
        '
        'lvwMethodsPmi
        '
        Me.lvwMethodsPmi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwMethodsPmi.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader15, Me.ColumnHeader16})
        Me.lvwMethodsPmi.FullRowSelect = True
        Me.lvwMethodsPmi.Location = New System.Drawing.Point(8, 32)
        Me.lvwMethodsPmi.MultiSelect = False
        Me.lvwMethodsPmi.Name = "lvwMethodsPmi"
        Me.lvwMethodsPmi.Size = New System.Drawing.Size(424, 112)
        Me.lvwMethodsPmi.TabIndex = 16
        Me.lvwMethodsPmi.UseCompatibleStateImageBehavior = False
        Me.lvwMethodsPmi.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Code"
        Me.ColumnHeader5.Width = 53
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Description"
        Me.ColumnHeader6.Width = 157
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Lead Days"
        Me.ColumnHeader15.Width = 71
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Active"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.btnVosaDown)
        Me.TabPage3.Controls.Add(Me.btnVosaUp)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.lvwMethodsVosa)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(562, 188)
        Me.TabPage3.Text = "VOSA"
        '
        'btnVosaDown
        '
        Me.btnVosaDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVosaDown.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVosaDown.Appearance.Options.UseFont = True
        Me.btnVosaDown.DefaultButton = False
        Me.btnVosaDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVosaDown.Location = New System.Drawing.Point(450, 118)
        Me.btnVosaDown.Name = "btnVosaDown"
        Me.btnVosaDown.Size = New System.Drawing.Size(75, 23)
        Me.btnVosaDown.TabIndex = 22
        Me.btnVosaDown.Text = "Move Down"
        Me.btnVosaDown.UseVisualStyleBackColor = False
        '
        'btnVosaUp
        '
        Me.btnVosaUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVosaUp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVosaUp.Appearance.Options.UseFont = True
        Me.btnVosaUp.DefaultButton = False
        Me.btnVosaUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVosaUp.Location = New System.Drawing.Point(450, 86)
        Me.btnVosaUp.Name = "btnVosaUp"
        Me.btnVosaUp.Size = New System.Drawing.Size(75, 23)
        Me.btnVosaUp.TabIndex = 21
        Me.btnVosaUp.Text = "Move Up"
        Me.btnVosaUp.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label28.Location = New System.Drawing.Point(8, 144)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(344, 16)
        Me.Label28.TabIndex = 20
        Me.Label28.Text = "Double-Click a method item to edit"
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(264, 16)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "VOSA Safety Inspection"
        '
        'lvwMethodsVosa
        '
        Me.lvwMethodsVosa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwMethodsVosa.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader17, Me.ColumnHeader18})
        Me.lvwMethodsVosa.FullRowSelect = True
        Me.lvwMethodsVosa.Location = New System.Drawing.Point(8, 32)
        Me.lvwMethodsVosa.MultiSelect = False
        Me.lvwMethodsVosa.Name = "lvwMethodsVosa"
        Me.lvwMethodsVosa.Size = New System.Drawing.Size(424, 112)
        Me.lvwMethodsVosa.TabIndex = 17
        Me.lvwMethodsVosa.UseCompatibleStateImageBehavior = False
        Me.lvwMethodsVosa.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Code"
        Me.ColumnHeader7.Width = 49
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Description"
        Me.ColumnHeader8.Width = 154
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Lead Days"
        Me.ColumnHeader17.Width = 69
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Active"
        '
        'TabPage9
        '
        Me.TabPage9.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage9.Appearance.PageClient.Options.UseBackColor = True
        Me.TabPage9.Controls.Add(Me.btnTachoDown)
        Me.TabPage9.Controls.Add(Me.btnTachoUp)
        Me.TabPage9.Controls.Add(Me.Label38)
        Me.TabPage9.Controls.Add(Me.Label39)
        Me.TabPage9.Controls.Add(Me.lvwTacho)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(562, 188)
        Me.TabPage9.Text = "Tachometer"
        '
        'btnTachoDown
        '
        Me.btnTachoDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTachoDown.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTachoDown.Appearance.Options.UseFont = True
        Me.btnTachoDown.DefaultButton = False
        Me.btnTachoDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTachoDown.Location = New System.Drawing.Point(465, 117)
        Me.btnTachoDown.Name = "btnTachoDown"
        Me.btnTachoDown.Size = New System.Drawing.Size(75, 23)
        Me.btnTachoDown.TabIndex = 27
        Me.btnTachoDown.Text = "Move Down"
        Me.btnTachoDown.UseVisualStyleBackColor = False
        '
        'btnTachoUp
        '
        Me.btnTachoUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTachoUp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTachoUp.Appearance.Options.UseFont = True
        Me.btnTachoUp.DefaultButton = False
        Me.btnTachoUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTachoUp.Location = New System.Drawing.Point(465, 85)
        Me.btnTachoUp.Name = "btnTachoUp"
        Me.btnTachoUp.Size = New System.Drawing.Size(75, 23)
        Me.btnTachoUp.TabIndex = 26
        Me.btnTachoUp.Text = "Move Up"
        Me.btnTachoUp.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label38.Location = New System.Drawing.Point(23, 143)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(344, 16)
        Me.Label38.TabIndex = 25
        Me.Label38.Text = "Double-Click a method item to edit"
        '
        'Label39
        '
        Me.Label39.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label39.Location = New System.Drawing.Point(13, 7)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(264, 16)
        Me.Label39.TabIndex = 23
        Me.Label39.Text = "Tachometer Funtion Check"
        '
        'lvwTacho
        '
        Me.lvwTacho.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwTacho.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21})
        Me.lvwTacho.FullRowSelect = True
        Me.lvwTacho.Location = New System.Drawing.Point(11, 31)
        Me.lvwTacho.MultiSelect = False
        Me.lvwTacho.Name = "lvwTacho"
        Me.lvwTacho.Size = New System.Drawing.Size(424, 112)
        Me.lvwTacho.TabIndex = 24
        Me.lvwTacho.UseCompatibleStateImageBehavior = False
        Me.lvwTacho.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Code"
        Me.ColumnHeader10.Width = 49
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "Description"
        Me.ColumnHeader19.Width = 154
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "Lead Days"
        Me.ColumnHeader20.Width = 69
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "Active"
        '
        'boxPrinting
        '
        Me.boxPrinting.Controls.Add(Me.boxManualPrint)
        Me.boxPrinting.Controls.Add(Me.Label16)
        Me.boxPrinting.Controls.Add(Me.txtLocalPrintTemplateDir)
        Me.boxPrinting.Location = New System.Drawing.Point(8, 8)
        Me.boxPrinting.Name = "boxPrinting"
        Me.boxPrinting.Size = New System.Drawing.Size(432, 331)
        Me.boxPrinting.TabIndex = 10
        Me.boxPrinting.TabStop = False
        Me.boxPrinting.Text = "Local Letter Printing"
        '
        'boxManualPrint
        '
        Me.boxManualPrint.Controls.Add(Me.btnAddManualTemplate)
        Me.boxManualPrint.Controls.Add(Me.Label35)
        Me.boxManualPrint.Controls.Add(Me.Label34)
        Me.boxManualPrint.Controls.Add(Me.Label33)
        Me.boxManualPrint.Controls.Add(Me.Label32)
        Me.boxManualPrint.Controls.Add(Me.cboManualPrintVosa)
        Me.boxManualPrint.Controls.Add(Me.cboManualPrintPmi)
        Me.boxManualPrint.Controls.Add(Me.cboManualPrintVhc)
        Me.boxManualPrint.Controls.Add(Me.cboManualPrintMot)
        Me.boxManualPrint.Controls.Add(Me.cboManualPrintService)
        Me.boxManualPrint.Controls.Add(Me.Label30)
        Me.boxManualPrint.Location = New System.Drawing.Point(8, 54)
        Me.boxManualPrint.Name = "boxManualPrint"
        Me.boxManualPrint.Size = New System.Drawing.Size(416, 269)
        Me.boxManualPrint.TabIndex = 11
        Me.boxManualPrint.TabStop = False
        Me.boxManualPrint.Text = "Document Templates"
        '
        'btnAddManualTemplate
        '
        Me.btnAddManualTemplate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddManualTemplate.Appearance.Options.UseFont = True
        Me.btnAddManualTemplate.DefaultButton = False
        Me.btnAddManualTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddManualTemplate.Location = New System.Drawing.Point(312, 192)
        Me.btnAddManualTemplate.Name = "btnAddManualTemplate"
        Me.btnAddManualTemplate.Size = New System.Drawing.Size(88, 24)
        Me.btnAddManualTemplate.TabIndex = 20
        Me.btnAddManualTemplate.Text = "Add Template"
        Me.btnAddManualTemplate.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label35.Location = New System.Drawing.Point(24, 160)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 16)
        Me.Label35.TabIndex = 19
        Me.Label35.Text = "VOSA"
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label34.Location = New System.Drawing.Point(24, 128)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 16)
        Me.Label34.TabIndex = 18
        Me.Label34.Text = "PMI"
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label33.Location = New System.Drawing.Point(24, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 16)
        Me.Label33.TabIndex = 17
        Me.Label33.Text = "VHC"
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label32.Location = New System.Drawing.Point(24, 64)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 16)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "MOT"
        '
        'cboManualPrintVosa
        '
        Me.cboManualPrintVosa.Location = New System.Drawing.Point(80, 160)
        Me.cboManualPrintVosa.Name = "cboManualPrintVosa"
        Me.cboManualPrintVosa.Size = New System.Drawing.Size(320, 21)
        Me.cboManualPrintVosa.TabIndex = 15
        '
        'cboManualPrintPmi
        '
        Me.cboManualPrintPmi.Location = New System.Drawing.Point(80, 128)
        Me.cboManualPrintPmi.Name = "cboManualPrintPmi"
        Me.cboManualPrintPmi.Size = New System.Drawing.Size(320, 21)
        Me.cboManualPrintPmi.TabIndex = 14
        '
        'cboManualPrintVhc
        '
        Me.cboManualPrintVhc.Location = New System.Drawing.Point(80, 96)
        Me.cboManualPrintVhc.Name = "cboManualPrintVhc"
        Me.cboManualPrintVhc.Size = New System.Drawing.Size(320, 21)
        Me.cboManualPrintVhc.TabIndex = 13
        '
        'cboManualPrintMot
        '
        Me.cboManualPrintMot.Location = New System.Drawing.Point(80, 64)
        Me.cboManualPrintMot.Name = "cboManualPrintMot"
        Me.cboManualPrintMot.Size = New System.Drawing.Size(320, 21)
        Me.cboManualPrintMot.TabIndex = 12
        '
        'cboManualPrintService
        '
        Me.cboManualPrintService.Location = New System.Drawing.Point(80, 32)
        Me.cboManualPrintService.Name = "cboManualPrintService"
        Me.cboManualPrintService.Size = New System.Drawing.Size(320, 21)
        Me.cboManualPrintService.TabIndex = 11
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label30.Location = New System.Drawing.Point(24, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 16)
        Me.Label30.TabIndex = 10
        Me.Label30.Text = "Service"
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label16.Location = New System.Drawing.Point(8, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Template Folder"
        '
        'txtLocalPrintTemplateDir
        '
        Me.txtLocalPrintTemplateDir.Amc = 16
        Me.txtLocalPrintTemplateDir.BackColor = System.Drawing.Color.Transparent
        Me.txtLocalPrintTemplateDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocalPrintTemplateDir.IsSage = False
        Me.txtLocalPrintTemplateDir.Location = New System.Drawing.Point(104, 24)
        Me.txtLocalPrintTemplateDir.MultiLine = False
        Me.txtLocalPrintTemplateDir.MultiLineSeperator = "ü"
        Me.txtLocalPrintTemplateDir.Name = "txtLocalPrintTemplateDir"
        Me.txtLocalPrintTemplateDir.Password = False
        Me.txtLocalPrintTemplateDir.RecordName = "parameters"
        Me.txtLocalPrintTemplateDir.SelectionStart = 0
        Me.txtLocalPrintTemplateDir.Size = New System.Drawing.Size(320, 24)
        Me.txtLocalPrintTemplateDir.Svmc = 0
        Me.txtLocalPrintTemplateDir.TabIndex = 8
        Me.txtLocalPrintTemplateDir.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtLocalPrintTemplateDir.Vmc = 0
        '
        'boxSms
        '
        Me.boxSms.Controls.Add(Me.lblSmsField)
        Me.boxSms.Controls.Add(Me.boxSmsTest)
        Me.boxSms.Controls.Add(Me.btnAddSmsField)
        Me.boxSms.Controls.Add(Me.Label31)
        Me.boxSms.Controls.Add(Me.lvwSmsFields)
        Me.boxSms.Controls.Add(Me.lblSmsMsgType)
        Me.boxSms.Controls.Add(Me.txtSmsTemplate)
        Me.boxSms.Controls.Add(Me.Label29)
        Me.boxSms.Controls.Add(Me.lvwSmsTypes)
        Me.boxSms.Location = New System.Drawing.Point(8, 8)
        Me.boxSms.Name = "boxSms"
        Me.boxSms.Size = New System.Drawing.Size(968, 335)
        Me.boxSms.TabIndex = 11
        Me.boxSms.TabStop = False
        Me.boxSms.Text = "SMS Text Message"
        '
        'lblSmsField
        '
        Me.lblSmsField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSmsField.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblSmsField.Location = New System.Drawing.Point(400, 302)
        Me.lblSmsField.Name = "lblSmsField"
        Me.lblSmsField.Size = New System.Drawing.Size(152, 24)
        Me.lblSmsField.TabIndex = 8
        Me.lblSmsField.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'boxSmsTest
        '
        Me.boxSmsTest.Controls.Add(Me.DmsButton1)
        Me.boxSmsTest.Controls.Add(Me.txtSmsTestMobileNumber)
        Me.boxSmsTest.Controls.Add(Me.Label36)
        Me.boxSmsTest.Location = New System.Drawing.Point(568, 24)
        Me.boxSmsTest.Name = "boxSmsTest"
        Me.boxSmsTest.Size = New System.Drawing.Size(392, 96)
        Me.boxSmsTest.TabIndex = 7
        Me.boxSmsTest.TabStop = False
        Me.boxSmsTest.Text = "Test This SMS"
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(296, 56)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(80, 24)
        Me.DmsButton1.TabIndex = 4
        Me.DmsButton1.Text = "Send"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'txtSmsTestMobileNumber
        '
        Me.txtSmsTestMobileNumber.Amc = 1
        Me.txtSmsTestMobileNumber.BackColor = System.Drawing.Color.Transparent
        Me.txtSmsTestMobileNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmsTestMobileNumber.IsSage = False
        Me.txtSmsTestMobileNumber.Location = New System.Drawing.Point(104, 24)
        Me.txtSmsTestMobileNumber.MultiLine = False
        Me.txtSmsTestMobileNumber.MultiLineSeperator = "ü"
        Me.txtSmsTestMobileNumber.Name = "txtSmsTestMobileNumber"
        Me.txtSmsTestMobileNumber.Password = False
        Me.txtSmsTestMobileNumber.RecordName = "mobile"
        Me.txtSmsTestMobileNumber.SelectionStart = 0
        Me.txtSmsTestMobileNumber.Size = New System.Drawing.Size(272, 24)
        Me.txtSmsTestMobileNumber.Svmc = 0
        Me.txtSmsTestMobileNumber.TabIndex = 3
        Me.txtSmsTestMobileNumber.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtSmsTestMobileNumber.Vmc = 0
        '
        'Label36
        '
        Me.Label36.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label36.Location = New System.Drawing.Point(16, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(88, 16)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "Mobile Number"
        '
        'btnAddSmsField
        '
        Me.btnAddSmsField.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddSmsField.Appearance.Options.UseFont = True
        Me.btnAddSmsField.DefaultButton = False
        Me.btnAddSmsField.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddSmsField.Location = New System.Drawing.Point(296, 302)
        Me.btnAddSmsField.Name = "btnAddSmsField"
        Me.btnAddSmsField.Size = New System.Drawing.Size(96, 24)
        Me.btnAddSmsField.TabIndex = 6
        Me.btnAddSmsField.Text = "<< Add Field"
        Me.btnAddSmsField.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label31.Location = New System.Drawing.Point(296, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(96, 16)
        Me.Label31.TabIndex = 5
        Me.Label31.Text = "Available Fields"
        '
        'lvwSmsFields
        '
        Me.lvwSmsFields.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwSmsFields.FullRowSelect = True
        Me.lvwSmsFields.Location = New System.Drawing.Point(296, 40)
        Me.lvwSmsFields.MultiSelect = False
        Me.lvwSmsFields.Name = "lvwSmsFields"
        Me.lvwSmsFields.Size = New System.Drawing.Size(256, 251)
        Me.lvwSmsFields.TabIndex = 4
        Me.lvwSmsFields.UseCompatibleStateImageBehavior = False
        Me.lvwSmsFields.View = System.Windows.Forms.View.List
        '
        'lblSmsMsgType
        '
        Me.lblSmsMsgType.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblSmsMsgType.Location = New System.Drawing.Point(16, 136)
        Me.lblSmsMsgType.Name = "lblSmsMsgType"
        Me.lblSmsMsgType.Size = New System.Drawing.Size(256, 16)
        Me.lblSmsMsgType.TabIndex = 3
        Me.lblSmsMsgType.Text = "Message"
        '
        'txtSmsTemplate
        '
        Me.txtSmsTemplate.Amc = 1
        Me.txtSmsTemplate.BackColor = System.Drawing.Color.Transparent
        Me.txtSmsTemplate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmsTemplate.IsSage = False
        Me.txtSmsTemplate.Location = New System.Drawing.Point(16, 152)
        Me.txtSmsTemplate.MultiLine = True
        Me.txtSmsTemplate.MultiLineSeperator = "ü"
        Me.txtSmsTemplate.Name = "txtSmsTemplate"
        Me.txtSmsTemplate.Password = False
        Me.txtSmsTemplate.RecordName = "smstemplate"
        Me.txtSmsTemplate.SelectionStart = 0
        Me.txtSmsTemplate.Size = New System.Drawing.Size(256, 167)
        Me.txtSmsTemplate.Svmc = 0
        Me.txtSmsTemplate.TabIndex = 2
        Me.txtSmsTemplate.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtSmsTemplate.Vmc = 0
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label29.Location = New System.Drawing.Point(16, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(96, 16)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Job Type"
        '
        'lvwSmsTypes
        '
        Me.lvwSmsTypes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwSmsTypes.FullRowSelect = True
        Me.lvwSmsTypes.Location = New System.Drawing.Point(16, 40)
        Me.lvwSmsTypes.MultiSelect = False
        Me.lvwSmsTypes.Name = "lvwSmsTypes"
        Me.lvwSmsTypes.Size = New System.Drawing.Size(256, 88)
        Me.lvwSmsTypes.TabIndex = 0
        Me.lvwSmsTypes.UseCompatibleStateImageBehavior = False
        Me.lvwSmsTypes.View = System.Windows.Forms.View.List
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnC2MTemplates)
        Me.GroupBox1.Controls.Add(Me.txtC2MEmailOnError)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.txtC2MEmailOnSuccess)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.txtC2MPassword)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.txtC2MUser)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.txtC2MMaxSpend)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txtC2MTemplateDir)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Location = New System.Drawing.Point(448, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(528, 331)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Web Based Letters - C2M"
        '
        'btnC2MTemplates
        '
        Me.btnC2MTemplates.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC2MTemplates.Appearance.Options.UseFont = True
        Me.btnC2MTemplates.DefaultButton = False
        Me.btnC2MTemplates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC2MTemplates.Location = New System.Drawing.Point(424, 24)
        Me.btnC2MTemplates.Name = "btnC2MTemplates"
        Me.btnC2MTemplates.Size = New System.Drawing.Size(96, 24)
        Me.btnC2MTemplates.TabIndex = 23
        Me.btnC2MTemplates.Text = "Templates"
        Me.btnC2MTemplates.UseVisualStyleBackColor = False
        '
        'txtC2MEmailOnError
        '
        Me.txtC2MEmailOnError.Amc = 22
        Me.txtC2MEmailOnError.BackColor = System.Drawing.Color.Transparent
        Me.txtC2MEmailOnError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2MEmailOnError.IsSage = False
        Me.txtC2MEmailOnError.Location = New System.Drawing.Point(112, 152)
        Me.txtC2MEmailOnError.MultiLine = False
        Me.txtC2MEmailOnError.MultiLineSeperator = "ü"
        Me.txtC2MEmailOnError.Name = "txtC2MEmailOnError"
        Me.txtC2MEmailOnError.Password = False
        Me.txtC2MEmailOnError.RecordName = "parameters"
        Me.txtC2MEmailOnError.SelectionStart = 0
        Me.txtC2MEmailOnError.Size = New System.Drawing.Size(280, 24)
        Me.txtC2MEmailOnError.Svmc = 0
        Me.txtC2MEmailOnError.TabIndex = 22
        Me.txtC2MEmailOnError.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtC2MEmailOnError.Vmc = 0
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label23.Location = New System.Drawing.Point(8, 152)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(112, 16)
        Me.Label23.TabIndex = 21
        Me.Label23.Text = "Email On Error"
        '
        'txtC2MEmailOnSuccess
        '
        Me.txtC2MEmailOnSuccess.Amc = 21
        Me.txtC2MEmailOnSuccess.BackColor = System.Drawing.Color.Transparent
        Me.txtC2MEmailOnSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2MEmailOnSuccess.IsSage = False
        Me.txtC2MEmailOnSuccess.Location = New System.Drawing.Point(112, 120)
        Me.txtC2MEmailOnSuccess.MultiLine = False
        Me.txtC2MEmailOnSuccess.MultiLineSeperator = "ü"
        Me.txtC2MEmailOnSuccess.Name = "txtC2MEmailOnSuccess"
        Me.txtC2MEmailOnSuccess.Password = False
        Me.txtC2MEmailOnSuccess.RecordName = "parameters"
        Me.txtC2MEmailOnSuccess.SelectionStart = 0
        Me.txtC2MEmailOnSuccess.Size = New System.Drawing.Size(280, 24)
        Me.txtC2MEmailOnSuccess.Svmc = 0
        Me.txtC2MEmailOnSuccess.TabIndex = 20
        Me.txtC2MEmailOnSuccess.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtC2MEmailOnSuccess.Vmc = 0
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label22.Location = New System.Drawing.Point(8, 120)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(112, 16)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "Email On Success"
        '
        'txtC2MPassword
        '
        Me.txtC2MPassword.Amc = 20
        Me.txtC2MPassword.BackColor = System.Drawing.Color.Transparent
        Me.txtC2MPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2MPassword.IsSage = False
        Me.txtC2MPassword.Location = New System.Drawing.Point(280, 88)
        Me.txtC2MPassword.MultiLine = False
        Me.txtC2MPassword.MultiLineSeperator = "ü"
        Me.txtC2MPassword.Name = "txtC2MPassword"
        Me.txtC2MPassword.Password = False
        Me.txtC2MPassword.RecordName = "parameters"
        Me.txtC2MPassword.SelectionStart = 0
        Me.txtC2MPassword.Size = New System.Drawing.Size(112, 24)
        Me.txtC2MPassword.Svmc = 0
        Me.txtC2MPassword.TabIndex = 18
        Me.txtC2MPassword.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtC2MPassword.Vmc = 0
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label21.Location = New System.Drawing.Point(224, 88)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 16)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "Password"
        '
        'txtC2MUser
        '
        Me.txtC2MUser.Amc = 19
        Me.txtC2MUser.BackColor = System.Drawing.Color.Transparent
        Me.txtC2MUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2MUser.IsSage = False
        Me.txtC2MUser.Location = New System.Drawing.Point(112, 88)
        Me.txtC2MUser.MultiLine = False
        Me.txtC2MUser.MultiLineSeperator = "ü"
        Me.txtC2MUser.Name = "txtC2MUser"
        Me.txtC2MUser.Password = False
        Me.txtC2MUser.RecordName = "parameters"
        Me.txtC2MUser.SelectionStart = 0
        Me.txtC2MUser.Size = New System.Drawing.Size(88, 24)
        Me.txtC2MUser.Svmc = 0
        Me.txtC2MUser.TabIndex = 16
        Me.txtC2MUser.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtC2MUser.Vmc = 0
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label20.Location = New System.Drawing.Point(8, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 16)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Username"
        '
        'txtC2MMaxSpend
        '
        Me.txtC2MMaxSpend.Amc = 18
        Me.txtC2MMaxSpend.BackColor = System.Drawing.Color.Transparent
        Me.txtC2MMaxSpend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2MMaxSpend.IsSage = False
        Me.txtC2MMaxSpend.Location = New System.Drawing.Point(112, 56)
        Me.txtC2MMaxSpend.MultiLine = False
        Me.txtC2MMaxSpend.MultiLineSeperator = "ü"
        Me.txtC2MMaxSpend.Name = "txtC2MMaxSpend"
        Me.txtC2MMaxSpend.Password = False
        Me.txtC2MMaxSpend.RecordName = "parameters"
        Me.txtC2MMaxSpend.SelectionStart = 0
        Me.txtC2MMaxSpend.Size = New System.Drawing.Size(88, 24)
        Me.txtC2MMaxSpend.Svmc = 0
        Me.txtC2MMaxSpend.TabIndex = 14
        Me.txtC2MMaxSpend.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtC2MMaxSpend.Vmc = 0
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label19.Location = New System.Drawing.Point(200, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 16)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "0.00 Assumes Unlimited"
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label18.Location = New System.Drawing.Point(8, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 16)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Max Spend"
        '
        'txtC2MTemplateDir
        '
        Me.txtC2MTemplateDir.Amc = 17
        Me.txtC2MTemplateDir.BackColor = System.Drawing.Color.Transparent
        Me.txtC2MTemplateDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtC2MTemplateDir.IsSage = False
        Me.txtC2MTemplateDir.Location = New System.Drawing.Point(112, 24)
        Me.txtC2MTemplateDir.MultiLine = False
        Me.txtC2MTemplateDir.MultiLineSeperator = "ü"
        Me.txtC2MTemplateDir.Name = "txtC2MTemplateDir"
        Me.txtC2MTemplateDir.Password = False
        Me.txtC2MTemplateDir.RecordName = "parameters"
        Me.txtC2MTemplateDir.SelectionStart = 0
        Me.txtC2MTemplateDir.Size = New System.Drawing.Size(280, 24)
        Me.txtC2MTemplateDir.Svmc = 0
        Me.txtC2MTemplateDir.TabIndex = 11
        Me.txtC2MTemplateDir.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtC2MTemplateDir.Vmc = 0
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label17.Location = New System.Drawing.Point(8, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 16)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Template Folder"
        '
        'TabControl2
        '
        Me.TabControl2.Location = New System.Drawing.Point(8, 280)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedTabPage = Me.TabPage4
        Me.TabControl2.Size = New System.Drawing.Size(992, 376)
        Me.TabControl2.TabIndex = 13
        Me.TabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage4, Me.TabPage5, Me.TabPage6, Me.TabPage7, Me.TabPage8, Me.TabPage10})
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.boxJangomail)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(986, 348)
        Me.TabPage4.Text = "Email"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.boxSms)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(986, 348)
        Me.TabPage5.Text = "SMS"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.boxPrinting)
        Me.TabPage6.Controls.Add(Me.GroupBox1)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(986, 348)
        Me.TabPage6.Text = "Letters"
        '
        'TabPage7
        '
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(986, 348)
        Me.TabPage7.Text = "Telephone"
        '
        'TabPage8
        '
        Me.TabPage8.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage8.Appearance.PageClient.Options.UseBackColor = True
        Me.TabPage8.Controls.Add(Me.boxOnlineBooking)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(986, 348)
        Me.TabPage8.Text = "Online Booking"
        '
        'TabPage10
        '
        Me.TabPage10.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage10.Appearance.PageClient.Options.UseBackColor = True
        Me.TabPage10.Controls.Add(Me.Panel1)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(986, 348)
        Me.TabPage10.Text = "MIMETO Activation Date"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.DmsEndDate)
        Me.Panel1.Controls.Add(Me.DmsStartDate)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Location = New System.Drawing.Point(8, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(380, 68)
        Me.Panel1.TabIndex = 21
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label42.Location = New System.Drawing.Point(139, 7)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(121, 21)
        Me.Label42.TabIndex = 24
        Me.Label42.Text = "MIMETO Activation Date"
        '
        'DmsEndDate
        '
        Me.DmsEndDate.Amc = 3
        Me.DmsEndDate.BackColor = System.Drawing.Color.Transparent
        Me.DmsEndDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsEndDate.IsSage = False
        Me.DmsEndDate.Location = New System.Drawing.Point(248, 28)
        Me.DmsEndDate.MultiLine = False
        Me.DmsEndDate.MultiLineSeperator = "ü"
        Me.DmsEndDate.Name = "DmsEndDate"
        Me.DmsEndDate.Password = False
        Me.DmsEndDate.RecordName = "acmconf"
        Me.DmsEndDate.SelectionStart = 0
        Me.DmsEndDate.Size = New System.Drawing.Size(108, 24)
        Me.DmsEndDate.Svmc = 0
        Me.DmsEndDate.TabIndex = 23
        Me.DmsEndDate.Type = DorleVo.DmsTextBox.DataType.DateOnly
        Me.DmsEndDate.Vmc = 0
        '
        'DmsStartDate
        '
        Me.DmsStartDate.Amc = 2
        Me.DmsStartDate.BackColor = System.Drawing.Color.Transparent
        Me.DmsStartDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsStartDate.IsSage = False
        Me.DmsStartDate.Location = New System.Drawing.Point(76, 28)
        Me.DmsStartDate.MultiLine = False
        Me.DmsStartDate.MultiLineSeperator = "ü"
        Me.DmsStartDate.Name = "DmsStartDate"
        Me.DmsStartDate.Password = False
        Me.DmsStartDate.RecordName = "acmconf"
        Me.DmsStartDate.SelectionStart = 0
        Me.DmsStartDate.Size = New System.Drawing.Size(108, 24)
        Me.DmsStartDate.Svmc = 0
        Me.DmsStartDate.TabIndex = 22
        Me.DmsStartDate.Type = DorleVo.DmsTextBox.DataType.DateOnly
        Me.DmsStartDate.Vmc = 0
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label41.Location = New System.Drawing.Point(196, 32)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(103, 16)
        Me.Label41.TabIndex = 21
        Me.Label41.Text = "End Date"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label40.Location = New System.Drawing.Point(16, 32)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(103, 16)
        Me.Label40.TabIndex = 20
        Me.Label40.Text = "Start Date"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.InitialDirectory = Navigator.Core.Common.Helpers.FolderHelper.AppDataDirectory
        Me.OpenFileDialog.Title = "Select Document Template"
        '
        'frmNewMimetoSetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 728)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.boxMethods)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNewMimetoSetup"
        Me.Text = "Aftersales Contact Management Configuration"
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.boxMethods, 0)
        Me.Controls.SetChildIndex(Me.TabControl2, 0)
        Me.boxJangomail.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.boxOnlineBooking.ResumeLayout(False)
        Me.boxOnlineBooking.PerformLayout()
        Me.boxMethods.ResumeLayout(False)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.boxPrinting.ResumeLayout(False)
        Me.boxManualPrint.ResumeLayout(False)
        Me.boxSms.ResumeLayout(False)
        Me.boxSmsTest.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
