<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddOperation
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddOperation))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabJobDescription = New DevExpress.XtraTab.XtraTabPage()
        Me.chkMenuPVat = New DorleVo.DmsCheckBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.txtLabourRate = New DorleVo.DmsTextBox()
        Me.txtTimeAllowed = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.txtJobDescription = New DorleVo.DmsTextBox()
        Me.txtAuthorised = New DorleVo.DmsCheckBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.txtMenuPrice = New DorleVo.DmsTextBox()
        Me.btnAddJobDesc = New DorleVo.DmsButton()
        Me.txtSkill = New DorleVo.DmsLookup()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.txtJobTime = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.tabWarrantyNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddWarrantyNote = New DorleVo.DmsButton()
        Me.txtWarrantyNotes = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.tabCustomerNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.txtViewCustomerNotes = New DorleVo.DmsTextBox()
        Me.btnAddCustomerNote = New DorleVo.DmsButton()
        Me.txtCustomerNotes = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.tabSubContract = New DevExpress.XtraTab.XtraTabPage()
        Me.txtVatCode = New DorleVo.DmsLookup()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.btnAddSubContract = New DorleVo.DmsButton()
        Me.txtSubContractCost = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.txtSubContractSupplier = New DorleVo.DmsAccountList()
        Me.txtSubContractCharge = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.txtSubcontractDesc = New DorleVo.DmsTextBox()
        Me.Description = New DorleVo.DmsLabel()
        Me.tabJobCode = New DevExpress.XtraTab.XtraTabPage()
        Me.TblJobCode = New DorleVo.DmsTable()
        Me.rptJobList = New DorleVo.DmsReport()
        Me.tabJobCardNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddJobCardNote = New DorleVo.DmsButton()
        Me.txtTechsNotes = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.tbClockedTime = New DevExpress.XtraTab.XtraTabPage()
        Me.tblClockedTime = New DorleVo.DmsTable()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabJobDescription.SuspendLayout()
        CType(Me.chkMenuPVat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAuthorised.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWarrantyNotes.SuspendLayout()
        Me.tabCustomerNotes.SuspendLayout()
        Me.tabSubContract.SuspendLayout()
        Me.tabJobCode.SuspendLayout()
        Me.tabJobCardNotes.SuspendLayout()
        Me.tbClockedTime.SuspendLayout()
        Me.SuspendLayout()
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
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabJobDescription
        Me.TabControl1.Size = New System.Drawing.Size(799, 454)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabJobDescription, Me.tabWarrantyNotes, Me.tabCustomerNotes, Me.tabSubContract, Me.tabJobCode, Me.tabJobCardNotes, Me.tbClockedTime})
        Me.tabJobDescription.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabJobDescription.Appearance.PageClient.Options.UseBackColor = True
        Me.tabJobDescription.Controls.Add(Me.chkMenuPVat)
        Me.tabJobDescription.Controls.Add(Me.Label14)
        Me.tabJobDescription.Controls.Add(Me.txtLabourRate)
        Me.tabJobDescription.Controls.Add(Me.txtTimeAllowed)
        Me.tabJobDescription.Controls.Add(Me.Label13)
        Me.tabJobDescription.Controls.Add(Me.txtJobDescription)
        Me.tabJobDescription.Controls.Add(Me.txtAuthorised)
        Me.tabJobDescription.Controls.Add(Me.Label8)
        Me.tabJobDescription.Controls.Add(Me.txtMenuPrice)
        Me.tabJobDescription.Controls.Add(Me.btnAddJobDesc)
        Me.tabJobDescription.Controls.Add(Me.txtSkill)
        Me.tabJobDescription.Controls.Add(Me.Label5)
        Me.tabJobDescription.Controls.Add(Me.txtJobTime)
        Me.tabJobDescription.Controls.Add(Me.Label4)
        Me.tabJobDescription.Controls.Add(Me.Label3)
        Me.tabJobDescription.Name = "tabJobDescription"
        Me.tabJobDescription.Size = New System.Drawing.Size(795, 413)
        Me.tabJobDescription.Text = "Job by Description"
        Me.chkMenuPVat.Amc = 1
        Me.chkMenuPVat.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.chkMenuPVat.DmsDataControl = Nothing
        Me.chkMenuPVat.enabled = True
        Me.chkMenuPVat.FlatStyle = "Flat"
        Me.chkMenuPVat.Location = New System.Drawing.Point(6, 234)
        Me.chkMenuPVat.Name = "chkMenuPVat"
        Me.chkMenuPVat.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMenuPVat.Properties.Appearance.Options.UseFont = True
        Me.chkMenuPVat.Properties.Caption = "Menu Price - VAT Free"
        Me.chkMenuPVat.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkMenuPVat.RecordName = "vatfreemenu"
        Me.chkMenuPVat.Size = New System.Drawing.Size(145, 19)
        Me.chkMenuPVat.Svmc = 0
        Me.chkMenuPVat.TabIndex = 16
        Me.chkMenuPVat.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkMenuPVat.TextImageRelation = Nothing
        Me.chkMenuPVat.UseVisualStyleBackColor = False
        Me.chkMenuPVat.Vmc = 0
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(268, 203)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Special Labour Rate"
        Me.Label14.TextAlign = Nothing
        Me.txtLabourRate.AIPrompt = ""
        Me.txtLabourRate.Amc = 193
        Me.txtLabourRate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLabourRate.Appearance.Options.UseFont = True
        Me.txtLabourRate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtLabourRate.DmsDataControl = Nothing
        Me.txtLabourRate.HintText = ""
        Me.txtLabourRate.IsModified = False
        Me.txtLabourRate.IsSage = False
        Me.txtLabourRate.Location = New System.Drawing.Point(449, 200)
        Me.txtLabourRate.MultiLine = False
        Me.txtLabourRate.MultiLineSeperator = "ü"
        Me.txtLabourRate.Name = "txtLabourRate"
        Me.txtLabourRate.Padding = New System.Windows.Forms.Padding(1)
        Me.txtLabourRate.Password = False
        Me.txtLabourRate.ReadOnly = False
        Me.txtLabourRate.RecordName = "JobCard"
        Me.txtLabourRate.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLabourRate.SelectionStart = 0
        Me.txtLabourRate.Size = New System.Drawing.Size(72, 24)
        Me.txtLabourRate.Svmc = 1
        Me.txtLabourRate.TabIndex = 6
        Me.txtLabourRate.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtLabourRate.Vmc = 1
        Me.txtLabourRate.WordWrap = False
        Me.txtTimeAllowed.AIPrompt = ""
        Me.txtTimeAllowed.Amc = 188
        Me.txtTimeAllowed.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeAllowed.Appearance.Options.UseFont = True
        Me.txtTimeAllowed.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTimeAllowed.DmsDataControl = Nothing
        Me.txtTimeAllowed.HintText = ""
        Me.txtTimeAllowed.IsModified = False
        Me.txtTimeAllowed.IsSage = False
        Me.txtTimeAllowed.Location = New System.Drawing.Point(449, 168)
        Me.txtTimeAllowed.MultiLine = False
        Me.txtTimeAllowed.MultiLineSeperator = "ü"
        Me.txtTimeAllowed.Name = "txtTimeAllowed"
        Me.txtTimeAllowed.Padding = New System.Windows.Forms.Padding(1)
        Me.txtTimeAllowed.Password = False
        Me.txtTimeAllowed.ReadOnly = False
        Me.txtTimeAllowed.RecordName = "JobCard"
        Me.txtTimeAllowed.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTimeAllowed.SelectionStart = 0
        Me.txtTimeAllowed.Size = New System.Drawing.Size(72, 24)
        Me.txtTimeAllowed.Svmc = 0
        Me.txtTimeAllowed.TabIndex = 4
        Me.txtTimeAllowed.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtTimeAllowed.Vmc = 0
        Me.txtTimeAllowed.WordWrap = False
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(268, 172)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(163, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Time (Allowed to Tech) if different"
        Me.Label13.TextAlign = Nothing
        Me.txtJobDescription.AIPrompt = ""
        Me.txtJobDescription.Amc = 8
        Me.txtJobDescription.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobDescription.Appearance.Options.UseFont = True
        Me.txtJobDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtJobDescription.DmsDataControl = Nothing
        Me.txtJobDescription.HintText = ""
        Me.txtJobDescription.IsModified = False
        Me.txtJobDescription.IsSage = False
        Me.txtJobDescription.Location = New System.Drawing.Point(112, 16)
        Me.txtJobDescription.MultiLine = True
        Me.txtJobDescription.MultiLineSeperator = "~"
        Me.txtJobDescription.Name = "txtJobDescription"
        Me.txtJobDescription.Padding = New System.Windows.Forms.Padding(1)
        Me.txtJobDescription.Password = False
        Me.txtJobDescription.ReadOnly = False
        Me.txtJobDescription.RecordName = "JobCard"
        Me.txtJobDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtJobDescription.SelectionStart = 0
        Me.txtJobDescription.Size = New System.Drawing.Size(604, 104)
        Me.txtJobDescription.Svmc = 1
        Me.txtJobDescription.TabIndex = 1
        Me.txtJobDescription.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtJobDescription.Vmc = 1
        Me.txtJobDescription.WordWrap = False
        Me.txtAuthorised.Amc = 55
        Me.txtAuthorised.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtAuthorised.DmsDataControl = Nothing
        Me.txtAuthorised.enabled = True
        Me.txtAuthorised.FlatStyle = "Flat"
        Me.txtAuthorised.Location = New System.Drawing.Point(6, 271)
        Me.txtAuthorised.Name = "txtAuthorised"
        Me.txtAuthorised.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAuthorised.Properties.Appearance.Options.UseFont = True
        Me.txtAuthorised.Properties.Caption = "Authorised"
        Me.txtAuthorised.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAuthorised.RecordName = "JobCard"
        Me.txtAuthorised.Size = New System.Drawing.Size(145, 19)
        Me.txtAuthorised.Svmc = 0
        Me.txtAuthorised.TabIndex = 10
        Me.txtAuthorised.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAuthorised.TextImageRelation = Nothing
        Me.txtAuthorised.UseVisualStyleBackColor = False
        Me.txtAuthorised.Vmc = 0
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 203)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Menu Price"
        Me.Label8.TextAlign = Nothing
        Me.txtMenuPrice.AIPrompt = ""
        Me.txtMenuPrice.Amc = 10
        Me.txtMenuPrice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenuPrice.Appearance.Options.UseFont = True
        Me.txtMenuPrice.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMenuPrice.DmsDataControl = Nothing
        Me.txtMenuPrice.HintText = ""
        Me.txtMenuPrice.IsModified = False
        Me.txtMenuPrice.IsSage = False
        Me.txtMenuPrice.Location = New System.Drawing.Point(112, 200)
        Me.txtMenuPrice.MultiLine = False
        Me.txtMenuPrice.MultiLineSeperator = "ü"
        Me.txtMenuPrice.Name = "txtMenuPrice"
        Me.txtMenuPrice.Padding = New System.Windows.Forms.Padding(1)
        Me.txtMenuPrice.Password = False
        Me.txtMenuPrice.ReadOnly = False
        Me.txtMenuPrice.RecordName = "JobCard"
        Me.txtMenuPrice.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMenuPrice.SelectionStart = 0
        Me.txtMenuPrice.Size = New System.Drawing.Size(88, 24)
        Me.txtMenuPrice.Svmc = 0
        Me.txtMenuPrice.TabIndex = 5
        Me.txtMenuPrice.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtMenuPrice.Vmc = 0
        Me.txtMenuPrice.WordWrap = False
        Me.btnAddJobDesc.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddJobDesc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddJobDesc.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddJobDesc.Appearance.Options.UseBackColor = True
        Me.btnAddJobDesc.Appearance.Options.UseFont = True
        Me.btnAddJobDesc.Appearance.Options.UseForeColor = True
        Me.btnAddJobDesc.DefaultButton = False
        Me.btnAddJobDesc.DmsDataControl = Nothing
        Me.btnAddJobDesc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddJobDesc.Location = New System.Drawing.Point(112, 304)
        Me.btnAddJobDesc.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddJobDesc.Name = "btnAddJobDesc"
        Me.btnAddJobDesc.Size = New System.Drawing.Size(75, 23)
        Me.btnAddJobDesc.TabIndex = 7
        Me.btnAddJobDesc.Text = "Add"
        Me.btnAddJobDesc.UseVisualStyleBackColor = False
        Me.txtSkill.AllowCreate = False
        Me.txtSkill.Amc = 27
        Me.txtSkill.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSkill.Appearance.Options.UseFont = True
        Me.txtSkill.CacheResults = True
        Me.txtSkill.DefaultValue = "5"
        Me.txtSkill.Description = Nothing
        Me.txtSkill.DmsDataControl = Nothing
        Me.txtSkill.DmsRecordName = "JobCard"
        Me.txtSkill.IsCompany = False
        Me.txtSkill.Location = New System.Drawing.Point(112, 136)
        Me.txtSkill.LookupAmc = "1"
        Me.txtSkill.LookupData = ""
        Me.txtSkill.LookupFileName = "PROFILE.TABLES"
        Me.txtSkill.LookupItemName = "JOB.TYPES"
        Me.txtSkill.Name = "txtSkill"
        Me.txtSkill.Size = New System.Drawing.Size(234, 24)
        Me.txtSkill.Svmc = 0
        Me.txtSkill.TabIndex = 2
        Me.txtSkill.Value = Nothing
        Me.txtSkill.Vmc = 0
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Skill Required"
        Me.Label5.TextAlign = Nothing
        Me.txtJobTime.AIPrompt = ""
        Me.txtJobTime.Amc = 9
        Me.txtJobTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobTime.Appearance.Options.UseFont = True
        Me.txtJobTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtJobTime.DmsDataControl = Nothing
        Me.txtJobTime.HintText = ""
        Me.txtJobTime.IsModified = False
        Me.txtJobTime.IsSage = False
        Me.txtJobTime.Location = New System.Drawing.Point(112, 168)
        Me.txtJobTime.MultiLine = False
        Me.txtJobTime.MultiLineSeperator = "ü"
        Me.txtJobTime.Name = "txtJobTime"
        Me.txtJobTime.Padding = New System.Windows.Forms.Padding(1)
        Me.txtJobTime.Password = False
        Me.txtJobTime.ReadOnly = False
        Me.txtJobTime.RecordName = "JobCard"
        Me.txtJobTime.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtJobTime.SelectionStart = 0
        Me.txtJobTime.Size = New System.Drawing.Size(72, 24)
        Me.txtJobTime.Svmc = 0
        Me.txtJobTime.TabIndex = 3
        Me.txtJobTime.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtJobTime.Vmc = 0
        Me.txtJobTime.WordWrap = False
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 172)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Time (Invoiced)"
        Me.Label4.TextAlign = Nothing
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Description"
        Me.Label3.TextAlign = Nothing
        Me.tabWarrantyNotes.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabWarrantyNotes.Appearance.PageClient.Options.UseBackColor = True
        Me.tabWarrantyNotes.Controls.Add(Me.btnAddWarrantyNote)
        Me.tabWarrantyNotes.Controls.Add(Me.txtWarrantyNotes)
        Me.tabWarrantyNotes.Controls.Add(Me.Label10)
        Me.tabWarrantyNotes.Controls.Add(Me.DmsTextBox2)
        Me.tabWarrantyNotes.Name = "tabWarrantyNotes"
        Me.tabWarrantyNotes.Size = New System.Drawing.Size(795, 413)
        Me.tabWarrantyNotes.Text = "Warranty Notes"
        Me.btnAddWarrantyNote.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddWarrantyNote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddWarrantyNote.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddWarrantyNote.Appearance.Options.UseBackColor = True
        Me.btnAddWarrantyNote.Appearance.Options.UseFont = True
        Me.btnAddWarrantyNote.Appearance.Options.UseForeColor = True
        Me.btnAddWarrantyNote.DefaultButton = False
        Me.btnAddWarrantyNote.DmsDataControl = Nothing
        Me.btnAddWarrantyNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddWarrantyNote.Location = New System.Drawing.Point(635, 305)
        Me.btnAddWarrantyNote.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddWarrantyNote.Name = "btnAddWarrantyNote"
        Me.btnAddWarrantyNote.Size = New System.Drawing.Size(75, 23)
        Me.btnAddWarrantyNote.TabIndex = 7
        Me.btnAddWarrantyNote.Text = "Add"
        Me.btnAddWarrantyNote.UseVisualStyleBackColor = False
        Me.txtWarrantyNotes.AIPrompt = ""
        Me.txtWarrantyNotes.Amc = 4
        Me.txtWarrantyNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWarrantyNotes.Appearance.Options.UseFont = True
        Me.txtWarrantyNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtWarrantyNotes.DmsDataControl = Nothing
        Me.txtWarrantyNotes.HintText = ""
        Me.txtWarrantyNotes.IsModified = False
        Me.txtWarrantyNotes.IsSage = False
        Me.txtWarrantyNotes.Location = New System.Drawing.Point(8, 296)
        Me.txtWarrantyNotes.MultiLine = True
        Me.txtWarrantyNotes.MultiLineSeperator = "~"
        Me.txtWarrantyNotes.Name = "txtWarrantyNotes"
        Me.txtWarrantyNotes.Padding = New System.Windows.Forms.Padding(1)
        Me.txtWarrantyNotes.Password = False
        Me.txtWarrantyNotes.ReadOnly = False
        Me.txtWarrantyNotes.RecordName = "tmpData"
        Me.txtWarrantyNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtWarrantyNotes.SelectionStart = 0
        Me.txtWarrantyNotes.Size = New System.Drawing.Size(606, 88)
        Me.txtWarrantyNotes.Svmc = 0
        Me.txtWarrantyNotes.TabIndex = 6
        Me.txtWarrantyNotes.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtWarrantyNotes.Vmc = 0
        Me.txtWarrantyNotes.WordWrap = False
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(8, 272)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "New Note:"
        Me.Label10.TextAlign = Nothing
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(8, 8)
        Me.DmsTextBox2.MultiLine = True
        Me.DmsTextBox2.MultiLineSeperator = "~"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "tmpData"
        Me.DmsTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(781, 236)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 4
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        Me.tabCustomerNotes.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabCustomerNotes.Appearance.PageClient.Options.UseBackColor = True
        Me.tabCustomerNotes.Controls.Add(Me.txtViewCustomerNotes)
        Me.tabCustomerNotes.Controls.Add(Me.btnAddCustomerNote)
        Me.tabCustomerNotes.Controls.Add(Me.txtCustomerNotes)
        Me.tabCustomerNotes.Controls.Add(Me.Label9)
        Me.tabCustomerNotes.Name = "tabCustomerNotes"
        Me.tabCustomerNotes.Size = New System.Drawing.Size(795, 413)
        Me.tabCustomerNotes.Text = "Customer Notes"
        Me.txtViewCustomerNotes.AIPrompt = ""
        Me.txtViewCustomerNotes.Amc = 1
        Me.txtViewCustomerNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtViewCustomerNotes.Appearance.Options.UseFont = True
        Me.txtViewCustomerNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtViewCustomerNotes.DmsDataControl = Nothing
        Me.txtViewCustomerNotes.Enabled = False
        Me.txtViewCustomerNotes.HintText = ""
        Me.txtViewCustomerNotes.IsModified = False
        Me.txtViewCustomerNotes.IsSage = False
        Me.txtViewCustomerNotes.Location = New System.Drawing.Point(8, 8)
        Me.txtViewCustomerNotes.MultiLine = True
        Me.txtViewCustomerNotes.MultiLineSeperator = "~"
        Me.txtViewCustomerNotes.Name = "txtViewCustomerNotes"
        Me.txtViewCustomerNotes.Padding = New System.Windows.Forms.Padding(1)
        Me.txtViewCustomerNotes.Password = False
        Me.txtViewCustomerNotes.ReadOnly = False
        Me.txtViewCustomerNotes.RecordName = "tmpData"
        Me.txtViewCustomerNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtViewCustomerNotes.SelectionStart = 0
        Me.txtViewCustomerNotes.Size = New System.Drawing.Size(781, 236)
        Me.txtViewCustomerNotes.Svmc = 0
        Me.txtViewCustomerNotes.TabIndex = 4
        Me.txtViewCustomerNotes.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtViewCustomerNotes.Vmc = 0
        Me.txtViewCustomerNotes.WordWrap = False
        Me.btnAddCustomerNote.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddCustomerNote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCustomerNote.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddCustomerNote.Appearance.Options.UseBackColor = True
        Me.btnAddCustomerNote.Appearance.Options.UseFont = True
        Me.btnAddCustomerNote.Appearance.Options.UseForeColor = True
        Me.btnAddCustomerNote.DefaultButton = False
        Me.btnAddCustomerNote.DmsDataControl = Nothing
        Me.btnAddCustomerNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddCustomerNote.Location = New System.Drawing.Point(622, 305)
        Me.btnAddCustomerNote.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddCustomerNote.Name = "btnAddCustomerNote"
        Me.btnAddCustomerNote.Size = New System.Drawing.Size(75, 23)
        Me.btnAddCustomerNote.TabIndex = 3
        Me.btnAddCustomerNote.Text = "Add"
        Me.btnAddCustomerNote.UseVisualStyleBackColor = False
        Me.txtCustomerNotes.AIPrompt = "Can you rewrite the following in a professional manner"
        Me.txtCustomerNotes.Amc = 4
        Me.txtCustomerNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerNotes.Appearance.Options.UseFont = True
        Me.txtCustomerNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCustomerNotes.DmsDataControl = Nothing
        Me.txtCustomerNotes.HintText = ""
        Me.txtCustomerNotes.IsModified = False
        Me.txtCustomerNotes.IsSage = False
        Me.txtCustomerNotes.Location = New System.Drawing.Point(8, 296)
        Me.txtCustomerNotes.MultiLine = True
        Me.txtCustomerNotes.MultiLineSeperator = "~"
        Me.txtCustomerNotes.Name = "txtCustomerNotes"
        Me.txtCustomerNotes.Padding = New System.Windows.Forms.Padding(1)
        Me.txtCustomerNotes.Password = False
        Me.txtCustomerNotes.ReadOnly = False
        Me.txtCustomerNotes.RecordName = "tmpData"
        Me.txtCustomerNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCustomerNotes.SelectionStart = 0
        Me.txtCustomerNotes.Size = New System.Drawing.Size(590, 88)
        Me.txtCustomerNotes.Svmc = 0
        Me.txtCustomerNotes.TabIndex = 2
        Me.txtCustomerNotes.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtCustomerNotes.Vmc = 0
        Me.txtCustomerNotes.WordWrap = False
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(8, 272)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "New Note:"
        Me.Label9.TextAlign = Nothing
        Me.tabSubContract.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabSubContract.Appearance.PageClient.Options.UseBackColor = True
        Me.tabSubContract.Controls.Add(Me.txtVatCode)
        Me.tabSubContract.Controls.Add(Me.Label12)
        Me.tabSubContract.Controls.Add(Me.btnAddSubContract)
        Me.tabSubContract.Controls.Add(Me.txtSubContractCost)
        Me.tabSubContract.Controls.Add(Me.Label7)
        Me.tabSubContract.Controls.Add(Me.Label6)
        Me.tabSubContract.Controls.Add(Me.txtSubContractSupplier)
        Me.tabSubContract.Controls.Add(Me.txtSubContractCharge)
        Me.tabSubContract.Controls.Add(Me.Label2)
        Me.tabSubContract.Controls.Add(Me.txtSubcontractDesc)
        Me.tabSubContract.Controls.Add(Me.Description)
        Me.tabSubContract.Name = "tabSubContract"
        Me.tabSubContract.Size = New System.Drawing.Size(795, 413)
        Me.tabSubContract.Text = "Sub Contract"
        Me.txtVatCode.AllowCreate = False
        Me.txtVatCode.Amc = 134
        Me.txtVatCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVatCode.Appearance.Options.UseFont = True
        Me.txtVatCode.CacheResults = True
        Me.txtVatCode.DefaultValue = "1"
        Me.txtVatCode.Description = Nothing
        Me.txtVatCode.DmsDataControl = Nothing
        Me.txtVatCode.DmsRecordName = "JobCard"
        Me.txtVatCode.IsCompany = True
        Me.txtVatCode.Location = New System.Drawing.Point(120, 174)
        Me.txtVatCode.LookupAmc = "1"
        Me.txtVatCode.LookupData = ""
        Me.txtVatCode.LookupFileName = "PARAMETERS"
        Me.txtVatCode.LookupItemName = "VAT.RATES"
        Me.txtVatCode.Name = "txtVatCode"
        Me.txtVatCode.Size = New System.Drawing.Size(423, 24)
        Me.txtVatCode.Svmc = 0
        Me.txtVatCode.TabIndex = 5
        Me.txtVatCode.Value = Nothing
        Me.txtVatCode.Vmc = 0
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(17, 180)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "VAT"
        Me.Label12.TextAlign = Nothing
        Me.btnAddSubContract.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddSubContract.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddSubContract.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddSubContract.Appearance.Options.UseBackColor = True
        Me.btnAddSubContract.Appearance.Options.UseFont = True
        Me.btnAddSubContract.Appearance.Options.UseForeColor = True
        Me.btnAddSubContract.DefaultButton = False
        Me.btnAddSubContract.DmsDataControl = Nothing
        Me.btnAddSubContract.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddSubContract.Location = New System.Drawing.Point(120, 215)
        Me.btnAddSubContract.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddSubContract.Name = "btnAddSubContract"
        Me.btnAddSubContract.Size = New System.Drawing.Size(75, 23)
        Me.btnAddSubContract.TabIndex = 6
        Me.btnAddSubContract.Text = "Add"
        Me.btnAddSubContract.UseVisualStyleBackColor = False
        Me.txtSubContractCost.AIPrompt = ""
        Me.txtSubContractCost.Amc = 44
        Me.txtSubContractCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubContractCost.Appearance.Options.UseFont = True
        Me.txtSubContractCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSubContractCost.DmsDataControl = Nothing
        Me.txtSubContractCost.HintText = ""
        Me.txtSubContractCost.IsModified = False
        Me.txtSubContractCost.IsSage = False
        Me.txtSubContractCost.Location = New System.Drawing.Point(120, 143)
        Me.txtSubContractCost.MultiLine = False
        Me.txtSubContractCost.MultiLineSeperator = "ü"
        Me.txtSubContractCost.Name = "txtSubContractCost"
        Me.txtSubContractCost.Padding = New System.Windows.Forms.Padding(1)
        Me.txtSubContractCost.Password = False
        Me.txtSubContractCost.ReadOnly = False
        Me.txtSubContractCost.RecordName = "JobCard"
        Me.txtSubContractCost.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSubContractCost.SelectionStart = 0
        Me.txtSubContractCost.Size = New System.Drawing.Size(88, 24)
        Me.txtSubContractCost.Svmc = 0
        Me.txtSubContractCost.TabIndex = 4
        Me.txtSubContractCost.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtSubContractCost.Vmc = 0
        Me.txtSubContractCost.WordWrap = False
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 146)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Est. Cost"
        Me.Label7.TextAlign = Nothing
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(15, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Supplier"
        Me.Label6.TextAlign = Nothing
        Me.txtSubContractSupplier.AllCompanies = False
        Me.txtSubContractSupplier.Amc = 43
        Me.txtSubContractSupplier.DepartmentUsage = "ALL"
        Me.txtSubContractSupplier.DmsDataControl = Nothing
        Me.txtSubContractSupplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubContractSupplier.Location = New System.Drawing.Point(120, 111)
        Me.txtSubContractSupplier.MinimumSize = New System.Drawing.Size(228, 0)
        Me.txtSubContractSupplier.Name = "txtSubContractSupplier"
        Me.txtSubContractSupplier.RecordName = "JobCard"
        Me.txtSubContractSupplier.Size = New System.Drawing.Size(423, 24)
        Me.txtSubContractSupplier.Svmc = 0
        Me.txtSubContractSupplier.TabIndex = 3
        Me.txtSubContractSupplier.Type = DorleVo.DmsAccountList.AccountType.Supplier
        Me.txtSubContractSupplier.Vmc = 0
        Me.txtSubContractCharge.AIPrompt = ""
        Me.txtSubContractCharge.Amc = 12
        Me.txtSubContractCharge.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubContractCharge.Appearance.Options.UseFont = True
        Me.txtSubContractCharge.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSubContractCharge.DmsDataControl = Nothing
        Me.txtSubContractCharge.HintText = ""
        Me.txtSubContractCharge.IsModified = False
        Me.txtSubContractCharge.IsSage = False
        Me.txtSubContractCharge.Location = New System.Drawing.Point(120, 82)
        Me.txtSubContractCharge.MultiLine = False
        Me.txtSubContractCharge.MultiLineSeperator = "ü"
        Me.txtSubContractCharge.Name = "txtSubContractCharge"
        Me.txtSubContractCharge.Padding = New System.Windows.Forms.Padding(1)
        Me.txtSubContractCharge.Password = False
        Me.txtSubContractCharge.ReadOnly = False
        Me.txtSubContractCharge.RecordName = "JobCard"
        Me.txtSubContractCharge.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSubContractCharge.SelectionStart = 0
        Me.txtSubContractCharge.Size = New System.Drawing.Size(88, 24)
        Me.txtSubContractCharge.Svmc = 0
        Me.txtSubContractCharge.TabIndex = 2
        Me.txtSubContractCharge.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtSubContractCharge.Vmc = 0
        Me.txtSubContractCharge.WordWrap = False
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Charge"
        Me.Label2.TextAlign = Nothing
        Me.txtSubcontractDesc.AIPrompt = ""
        Me.txtSubcontractDesc.Amc = 8
        Me.txtSubcontractDesc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubcontractDesc.Appearance.Options.UseFont = True
        Me.txtSubcontractDesc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSubcontractDesc.DmsDataControl = Nothing
        Me.txtSubcontractDesc.HintText = ""
        Me.txtSubcontractDesc.IsModified = False
        Me.txtSubcontractDesc.IsSage = False
        Me.txtSubcontractDesc.Location = New System.Drawing.Point(120, 24)
        Me.txtSubcontractDesc.MultiLine = True
        Me.txtSubcontractDesc.MultiLineSeperator = "~"
        Me.txtSubcontractDesc.Name = "txtSubcontractDesc"
        Me.txtSubcontractDesc.Padding = New System.Windows.Forms.Padding(1)
        Me.txtSubcontractDesc.Password = False
        Me.txtSubcontractDesc.ReadOnly = False
        Me.txtSubcontractDesc.RecordName = "JobCard"
        Me.txtSubcontractDesc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSubcontractDesc.SelectionStart = 0
        Me.txtSubcontractDesc.Size = New System.Drawing.Size(471, 48)
        Me.txtSubcontractDesc.Svmc = 0
        Me.txtSubcontractDesc.TabIndex = 1
        Me.txtSubcontractDesc.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtSubcontractDesc.Vmc = 0
        Me.txtSubcontractDesc.WordWrap = False
        Me.Description.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Description.ImageAlign = Nothing
        Me.Description.Location = New System.Drawing.Point(16, 24)
        Me.Description.Name = "Description"
        Me.Description.Size = New System.Drawing.Size(53, 13)
        Me.Description.TabIndex = 0
        Me.Description.Text = "Description"
        Me.Description.TextAlign = Nothing
        Me.tabJobCode.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabJobCode.Appearance.PageClient.Options.UseBackColor = True
        Me.tabJobCode.Controls.Add(Me.TblJobCode)
        Me.tabJobCode.Controls.Add(Me.rptJobList)
        Me.tabJobCode.Name = "tabJobCode"
        Me.tabJobCode.Size = New System.Drawing.Size(795, 413)
        Me.tabJobCode.Text = "Job Code"
        Me.TblJobCode.AllowManualSort = False
        Me.TblJobCode.AllowMultiSelect = False
        Me.TblJobCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblJobCode.Appearance.Options.UseFont = True
        Me.TblJobCode.AutoScroll = True
        Me.TblJobCode.Backcolor = System.Drawing.Color.Empty
        Me.TblJobCode.CacheResults = True
        Me.TblJobCode.Checked = False
        Me.TblJobCode.Cols = 0
        Me.TblJobCode.ColumnAutoSize = True
        Me.TblJobCode.DmsDataControl = Nothing
        Me.TblJobCode.Location = New System.Drawing.Point(8, 3)
        Me.TblJobCode.Name = "TblJobCode"
        Me.TblJobCode.NoRefresh = False
        Me.TblJobCode.Size = New System.Drawing.Size(187, 406)
        Me.TblJobCode.TabIndex = 5
        Me.TblJobCode.TableStyle = DorleVo.DmsTable.Style.List
        Me.rptJobList.AllowColumnMove = False
        Me.rptJobList.AllowSort = True
        Me.rptJobList.AllowUpdate = False
        Me.rptJobList.AllowUpdateOnBlur = False
        Me.rptJobList.AlternatingRows = False
        Me.rptJobList.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptJobList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptJobList.Appearance.Options.UseBorderColor = True
        Me.rptJobList.Appearance.Options.UseFont = True
        Me.rptJobList.AutoFilter = True
        Me.rptJobList.CacheResults = False
        Me.rptJobList.CaptionHeight = 0
        Me.rptJobList.CausesValidation = False
        Me.rptJobList.CollapseColor = System.Drawing.Color.Empty
        Me.rptJobList.ComboBoxSource = Nothing
        Me.rptJobList.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptJobList.DataMember = ""
        Me.rptJobList.DataSource = Nothing
        Me.rptJobList.DataView = Nothing
        Me.rptJobList.DisableDefaultRightClick = False
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = Nothing
        Me.rptJobList.DmsDataControl = ClsDmsData1
        Me.rptJobList.ExpandColor = System.Drawing.Color.Empty
        Me.rptJobList.ExportInProgress = False
        Me.rptJobList.FetchRowStyles = False
        Me.rptJobList.FilterBar = False
        Me.rptJobList.GroupBar = False
        Me.rptJobList.GroupByCaption = Nothing
        Me.rptJobList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptJobList.Heading = Nothing
        Me.rptJobList.Location = New System.Drawing.Point(201, 2)
        Me.rptJobList.LookupDataSource = Nothing
        Me.rptJobList.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptJobList.MarqueeStyle = Nothing
        Me.rptJobList.MultiSelect = False
        Me.rptJobList.Name = "rptJobList"
        Me.rptJobList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptJobList.ScrollTrack = False
        Me.rptJobList.ShowSelectedCell = True
        Me.rptJobList.Size = New System.Drawing.Size(588, 407)
        Me.rptJobList.SourceDataView = Nothing
        Me.rptJobList.TabIndex = 2
        Me.rptJobList.TimeAwareColouring = False
        Me.rptJobList.ToolTipController = Nothing
        Me.rptJobList.WrapCellPointer = False
        Me.tabJobCardNotes.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabJobCardNotes.Appearance.PageClient.Options.UseBackColor = True
        Me.tabJobCardNotes.Controls.Add(Me.btnAddJobCardNote)
        Me.tabJobCardNotes.Controls.Add(Me.txtTechsNotes)
        Me.tabJobCardNotes.Controls.Add(Me.Label11)
        Me.tabJobCardNotes.Controls.Add(Me.DmsTextBox4)
        Me.tabJobCardNotes.Name = "tabJobCardNotes"
        Me.tabJobCardNotes.Size = New System.Drawing.Size(795, 413)
        Me.tabJobCardNotes.Text = "Technicians Notes"
        Me.btnAddJobCardNote.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddJobCardNote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddJobCardNote.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddJobCardNote.Appearance.Options.UseBackColor = True
        Me.btnAddJobCardNote.Appearance.Options.UseFont = True
        Me.btnAddJobCardNote.Appearance.Options.UseForeColor = True
        Me.btnAddJobCardNote.DefaultButton = False
        Me.btnAddJobCardNote.DmsDataControl = Nothing
        Me.btnAddJobCardNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddJobCardNote.Location = New System.Drawing.Point(621, 309)
        Me.btnAddJobCardNote.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddJobCardNote.Name = "btnAddJobCardNote"
        Me.btnAddJobCardNote.Size = New System.Drawing.Size(75, 23)
        Me.btnAddJobCardNote.TabIndex = 7
        Me.btnAddJobCardNote.Text = "Add"
        Me.btnAddJobCardNote.UseVisualStyleBackColor = False
        Me.txtTechsNotes.AIPrompt = ""
        Me.txtTechsNotes.Amc = 4
        Me.txtTechsNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTechsNotes.Appearance.Options.UseFont = True
        Me.txtTechsNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTechsNotes.DmsDataControl = Nothing
        Me.txtTechsNotes.HintText = ""
        Me.txtTechsNotes.IsModified = False
        Me.txtTechsNotes.IsSage = False
        Me.txtTechsNotes.Location = New System.Drawing.Point(8, 298)
        Me.txtTechsNotes.MultiLine = True
        Me.txtTechsNotes.MultiLineSeperator = "~"
        Me.txtTechsNotes.Name = "txtTechsNotes"
        Me.txtTechsNotes.Padding = New System.Windows.Forms.Padding(1)
        Me.txtTechsNotes.Password = False
        Me.txtTechsNotes.ReadOnly = False
        Me.txtTechsNotes.RecordName = "tmpData"
        Me.txtTechsNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTechsNotes.SelectionStart = 0
        Me.txtTechsNotes.Size = New System.Drawing.Size(580, 88)
        Me.txtTechsNotes.Svmc = 0
        Me.txtTechsNotes.TabIndex = 6
        Me.txtTechsNotes.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtTechsNotes.Vmc = 0
        Me.txtTechsNotes.WordWrap = False
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(8, 277)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "New Note:"
        Me.Label11.TextAlign = Nothing
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 2
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(8, 5)
        Me.DmsTextBox4.MultiLine = True
        Me.DmsTextBox4.MultiLineSeperator = "~"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = True
        Me.DmsTextBox4.RecordName = "tmpData"
        Me.DmsTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(781, 240)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 4
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        Me.tbClockedTime.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbClockedTime.Appearance.PageClient.Options.UseBackColor = True
        Me.tbClockedTime.Controls.Add(Me.tblClockedTime)
        Me.tbClockedTime.Name = "tbClockedTime"
        Me.tbClockedTime.Size = New System.Drawing.Size(795, 413)
        Me.tbClockedTime.Text = "Clocked Time"
        Me.tblClockedTime.AllowManualSort = False
        Me.tblClockedTime.AllowMultiSelect = False
        Me.tblClockedTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblClockedTime.Appearance.Options.UseFont = True
        Me.tblClockedTime.Backcolor = System.Drawing.Color.Empty
        Me.tblClockedTime.CacheResults = False
        Me.tblClockedTime.Checked = False
        Me.tblClockedTime.Cols = 0
        Me.tblClockedTime.ColumnAutoSize = True
        Me.tblClockedTime.DmsDataControl = Nothing
        Me.tblClockedTime.Location = New System.Drawing.Point(3, 3)
        Me.tblClockedTime.Name = "tblClockedTime"
        Me.tblClockedTime.NoRefresh = False
        Me.tblClockedTime.Size = New System.Drawing.Size(786, 409)
        Me.tblClockedTime.TabIndex = 0
        Me.tblClockedTime.TableStyle = DorleVo.DmsTable.Style.List
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(811, 469)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmAddOperation.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmAddOperation.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmAddOperation"
        Me.Text = "Add Instruction [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabJobDescription.ResumeLayout(False)
        Me.tabJobDescription.PerformLayout()
        CType(Me.chkMenuPVat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAuthorised.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWarrantyNotes.ResumeLayout(False)
        Me.tabWarrantyNotes.PerformLayout()
        Me.tabCustomerNotes.ResumeLayout(False)
        Me.tabCustomerNotes.PerformLayout()
        Me.tabSubContract.ResumeLayout(False)
        Me.tabSubContract.PerformLayout()
        Me.tabJobCode.ResumeLayout(False)
        Me.tabJobCardNotes.ResumeLayout(False)
        Me.tabJobCardNotes.PerformLayout()
        Me.tbClockedTime.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabJobCode As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabJobDescription As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtJobTime As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents txtSkill As DorleVo.DmsLookup
    Friend WithEvents btnAddJobDesc As DorleVo.DmsButton
    Friend WithEvents tabSubContract As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Description As DorleVo.DmsLabel
    Friend WithEvents txtSubcontractDesc As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents txtSubContractCharge As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents txtSubContractSupplier As DorleVo.DmsAccountList
    Friend WithEvents txtSubContractCost As DorleVo.DmsTextBox
    Friend WithEvents btnAddSubContract As DorleVo.DmsButton
    Friend WithEvents txtMenuPrice As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents txtAuthorised As DorleVo.DmsCheckBox
    Friend WithEvents tabCustomerNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabWarrantyNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabJobCardNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents txtCustomerNotes As DorleVo.DmsTextBox
    Friend WithEvents btnAddCustomerNote As DorleVo.DmsButton
    Friend WithEvents btnAddWarrantyNote As DorleVo.DmsButton
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents btnAddJobCardNote As DorleVo.DmsButton
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents txtWarrantyNotes As DorleVo.DmsTextBox
    Friend WithEvents txtTechsNotes As DorleVo.DmsTextBox
    Friend WithEvents txtJobDescription As DorleVo.DmsTextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents txtVatCode As DorleVo.DmsLookup
    Friend WithEvents txtViewCustomerNotes As DorleVo.DmsTextBox
    Friend WithEvents txtTimeAllowed As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents txtLabourRate As DorleVo.DmsTextBox
    Friend WithEvents chkMenuPVat As DorleVo.DmsCheckBox
    Friend WithEvents rptJobList As DorleVo.DmsReport
    Friend WithEvents tbClockedTime As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblClockedTime As DorleVo.DmsTable
    Friend WithEvents TblJobCode As DorleVo.DmsTable
End Class
