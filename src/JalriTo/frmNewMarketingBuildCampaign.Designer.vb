Partial Class frmNewMarketingBuildCampaign
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer

    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewMarketingBuildCampaign))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Surname")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Address")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Telephone No")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Original Enquiry Source")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Has Email Address")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Has Mobile No")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Has Company Name")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Changed GDPR Preferences By Portal")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Make")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Model")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Chassis")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Engine No")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("VIN No")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Gearbox No")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Registration No")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Reg Date")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Delivery Date")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Finance Company")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Finance Expiry")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Finance", New System.Windows.Forms.TreeNode() {TreeNode19, TreeNode20})
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sale Price")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Warranty Expiry")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mileage")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Service Due Date")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("MOT Due Date")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PMI Due Date")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("VOSA Due Date")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Last Workshop Job")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vehicle Type")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("New / Used")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Supplier")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Type")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Start Date")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Finish Date")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Service Plan", New System.Windows.Forms.TreeNode() {TreeNode32, TreeNode33, TreeNode34, TreeNode35})
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vehicle", New System.Windows.Forms.TreeNode() {TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31, TreeNode36})
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Date of Creation")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Parts Invoice Date")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Workshop Invoice Date")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Last Sales Order Date")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Last Sales Order Type")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Next Service Appointment")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Last Update Date")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Transactions", New System.Windows.Forms.TreeNode() {TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42, TreeNode43, TreeNode44})
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Category")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Order Nos")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Turnover")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Marital Status")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hobbies")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sports")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Purchase Type")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Finance Method")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Care")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Date of Birth")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sales", New System.Windows.Forms.TreeNode() {TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50, TreeNode51, TreeNode52, TreeNode53, TreeNode54, TreeNode55})
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Category")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Order Nos Required")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Turnover")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Franchise")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Non Franchise")
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Private Workshop")
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Government")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Privilege Card")
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Care")
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Workshop", New System.Windows.Forms.TreeNode() {TreeNode57, TreeNode58, TreeNode59, TreeNode60, TreeNode61, TreeNode62, TreeNode63, TreeNode64, TreeNode65})
        Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Category")
        Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Parts", New System.Windows.Forms.TreeNode() {TreeNode67})
        Dim TreeNode69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Allow Mailshots?")
        Dim TreeNode70 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Branch No")
        Dim TreeNode71 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mosaic Group")
        Dim TreeNode72 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mosaic Type")
        Dim TreeNode73 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Marketing", New System.Windows.Forms.TreeNode() {TreeNode69, TreeNode70, TreeNode71, TreeNode72})
        Dim TreeNode74 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Profiles", New System.Windows.Forms.TreeNode() {TreeNode56, TreeNode66, TreeNode68, TreeNode73})
        Dim TreeNode75 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Data Cleansed Flags")
        Dim TreeNode76 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enquiry Source")
        Dim TreeNode77 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enquiry Type")
        Dim TreeNode78 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sales Executive")
        Dim TreeNode79 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enquiry Date")
        Dim TreeNode80 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Next Contact Date")
        Dim TreeNode81 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lost Sale Date")
        Dim TreeNode82 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lost Sale Reason")
        Dim TreeNode83 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vehicle Make")
        Dim TreeNode84 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vehicle Model")
        Dim TreeNode85 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sales Enquiry", New System.Windows.Forms.TreeNode() {TreeNode76, TreeNode77, TreeNode78, TreeNode79, TreeNode80, TreeNode81, TreeNode82, TreeNode83, TreeNode84})
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.GDPRtoc = New DevExpress.XtraEditors.RadioGroup()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.SMedia = New DevExpress.XtraEditors.CheckEdit()
        Me.Telephone = New DevExpress.XtraEditors.CheckEdit()
        Me.Letter = New DevExpress.XtraEditors.CheckEdit()
        Me.SMS = New DevExpress.XtraEditors.CheckEdit()
        Me.email = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.GDPRTy = New DevExpress.XtraEditors.RadioGroup()
        Me.btnSave = New DorleVo.DmsButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.panelSelection = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.treeSelection = New System.Windows.Forms.TreeView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rptSelection = New DorleVo.DmsReport()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnEditSelection = New DorleVo.DmsButton()
        Me.rptAdditionalSelection = New DorleVo.DmsReport()
        Me.btnUp = New DorleVo.DmsButton()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.btnDown = New DorleVo.DmsButton()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GDPRtoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.SMedia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telephone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Letter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.email.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GDPRTy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 622)
        Me.StatusBar1.Size = New System.Drawing.Size(1061, 24)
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
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.GroupControl3)
        Me.Panel1.Controls.Add(Me.GroupControl2)
        Me.Panel1.Controls.Add(Me.GroupControl1)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.DmsTextBox2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.DmsTextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1061, 104)
        Me.Panel1.TabIndex = 1
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.GDPRtoc)
        Me.GroupControl3.Location = New System.Drawing.Point(348, 6)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(152, 90)
        Me.GroupControl3.TabIndex = 8
        Me.GroupControl3.Text = "Marketing type of conntact"
        '
        'GDPRtoc
        '
        Me.GDPRtoc.Location = New System.Drawing.Point(6, 31)
        Me.GDPRtoc.Name = "GDPRtoc"
        Me.GDPRtoc.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GDPRtoc.Properties.Appearance.Options.UseBackColor = True
        Me.GDPRtoc.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Third Party"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Our Contact")})
        Me.GDPRtoc.Size = New System.Drawing.Size(138, 53)
        Me.GDPRtoc.TabIndex = 5
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.SMedia)
        Me.GroupControl2.Controls.Add(Me.Telephone)
        Me.GroupControl2.Controls.Add(Me.Letter)
        Me.GroupControl2.Controls.Add(Me.SMS)
        Me.GroupControl2.Controls.Add(Me.email)
        Me.GroupControl2.Location = New System.Drawing.Point(745, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(210, 95)
        Me.GroupControl2.TabIndex = 7
        Me.GroupControl2.Text = "Marketing methods of contact"
        '
        'SMedia
        '
        Me.SMedia.Location = New System.Drawing.Point(111, 52)
        Me.SMedia.Name = "SMedia"
        Me.SMedia.Properties.Caption = "Social Media"
        Me.SMedia.Size = New System.Drawing.Size(83, 19)
        Me.SMedia.TabIndex = 4
        '
        'Telephone
        '
        Me.Telephone.Location = New System.Drawing.Point(111, 27)
        Me.Telephone.Name = "Telephone"
        Me.Telephone.Properties.Caption = "Telephone"
        Me.Telephone.Size = New System.Drawing.Size(83, 19)
        Me.Telephone.TabIndex = 3
        '
        'Letter
        '
        Me.Letter.Location = New System.Drawing.Point(5, 71)
        Me.Letter.Name = "Letter"
        Me.Letter.Properties.Caption = "Letter"
        Me.Letter.Size = New System.Drawing.Size(75, 19)
        Me.Letter.TabIndex = 2
        '
        'SMS
        '
        Me.SMS.Location = New System.Drawing.Point(5, 50)
        Me.SMS.Name = "SMS"
        Me.SMS.Properties.Caption = "SMS"
        Me.SMS.Size = New System.Drawing.Size(75, 19)
        Me.SMS.TabIndex = 1
        '
        'email
        '
        Me.email.Location = New System.Drawing.Point(5, 27)
        Me.email.Name = "email"
        Me.email.Properties.Caption = "Email"
        Me.email.Size = New System.Drawing.Size(75, 19)
        Me.email.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GDPRTy)
        Me.GroupControl1.Location = New System.Drawing.Point(506, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(233, 95)
        Me.GroupControl1.TabIndex = 6
        Me.GroupControl1.Text = "Marketing type of campaign"
        '
        'GDPRTy
        '
        Me.GDPRTy.Location = New System.Drawing.Point(5, 22)
        Me.GDPRTy.Name = "GDPRTy"
        Me.GDPRTy.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GDPRTy.Properties.Appearance.Options.UseBackColor = True
        Me.GDPRTy.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Marketing Campaign"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Service Message Relating to a Vehicle"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Report Only")})
        Me.GDPRTy.Size = New System.Drawing.Size(223, 70)
        Me.GDPRTy.TabIndex = 5
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = True
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(972, 13)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 7
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(85, 50)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Mailshot"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(250, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(11, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(85, 12)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "ListNo"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(94, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Campaign Ref"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.MenuItem1.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "Exit"
        '
        'panelSelection
        '
        Me.panelSelection.Location = New System.Drawing.Point(360, 116)
        Me.panelSelection.Name = "panelSelection"
        Me.panelSelection.Size = New System.Drawing.Size(693, 189)
        Me.panelSelection.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.treeSelection)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 108)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 595)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Selection Fields"
        '
        'treeSelection
        '
        Me.treeSelection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.treeSelection.Location = New System.Drawing.Point(6, 23)
        Me.treeSelection.Name = "treeSelection"
        TreeNode1.Name = ""
        TreeNode1.Text = "Surname"
        TreeNode2.Name = ""
        TreeNode2.Text = "Address"
        TreeNode3.Name = ""
        TreeNode3.Text = "Telephone No"
        TreeNode4.Name = ""
        TreeNode4.Text = "Original Enquiry Source"
        TreeNode5.Name = ""
        TreeNode5.Text = "Has Email Address"
        TreeNode6.Name = ""
        TreeNode6.Text = "Has Mobile No"
        TreeNode7.Name = ""
        TreeNode7.Text = "Has Company Name"
        TreeNode8.Name = ""
        TreeNode8.Text = "Changed GDPR Preferences By Portal"
        TreeNode9.Name = ""
        TreeNode9.Text = "Customer"
        TreeNode10.Name = ""
        TreeNode10.Text = "Make"
        TreeNode11.Name = ""
        TreeNode11.Text = "Model"
        TreeNode12.Name = ""
        TreeNode12.Text = "Chassis"
        TreeNode13.Name = ""
        TreeNode13.Text = "Engine No"
        TreeNode14.Name = ""
        TreeNode14.Text = "VIN No"
        TreeNode15.Name = ""
        TreeNode15.Text = "Gearbox No"
        TreeNode16.Name = ""
        TreeNode16.Text = "Registration No"
        TreeNode17.Name = ""
        TreeNode17.Text = "Reg Date"
        TreeNode18.Name = ""
        TreeNode18.Text = "Delivery Date"
        TreeNode19.Name = ""
        TreeNode19.Text = "Finance Company"
        TreeNode20.Name = ""
        TreeNode20.Text = "Finance Expiry"
        TreeNode21.Name = ""
        TreeNode21.Text = "Finance"
        TreeNode22.Name = ""
        TreeNode22.Text = "Sale Price"
        TreeNode23.Name = ""
        TreeNode23.Text = "Warranty Expiry"
        TreeNode24.Name = ""
        TreeNode24.Text = "Mileage"
        TreeNode25.Name = ""
        TreeNode25.Text = "Service Due Date"
        TreeNode26.Name = ""
        TreeNode26.Text = "MOT Due Date"
        TreeNode27.Name = "Node0"
        TreeNode27.Text = "PMI Due Date"
        TreeNode28.Name = ""
        TreeNode28.Text = "VOSA Due Date"
        TreeNode29.Name = ""
        TreeNode29.Text = "Last Workshop Job"
        TreeNode30.Name = ""
        TreeNode30.Text = "Vehicle Type"
        TreeNode31.Name = ""
        TreeNode31.Text = "New / Used"
        TreeNode32.Name = ""
        TreeNode32.Text = "Supplier"
        TreeNode33.Name = ""
        TreeNode33.Text = "Type"
        TreeNode34.Name = ""
        TreeNode34.Text = "Start Date"
        TreeNode35.Name = ""
        TreeNode35.Text = "Finish Date"
        TreeNode36.Name = ""
        TreeNode36.Text = "Service Plan"
        TreeNode37.Name = ""
        TreeNode37.Text = "Vehicle"
        TreeNode38.Name = ""
        TreeNode38.Text = "Date of Creation"
        TreeNode39.Name = ""
        TreeNode39.Text = "Parts Invoice Date"
        TreeNode40.Name = ""
        TreeNode40.Text = "Workshop Invoice Date"
        TreeNode41.Name = ""
        TreeNode41.Text = "Last Sales Order Date"
        TreeNode42.Name = ""
        TreeNode42.Text = "Last Sales Order Type"
        TreeNode43.Name = ""
        TreeNode43.Text = "Next Service Appointment"
        TreeNode44.Name = ""
        TreeNode44.Text = "Last Update Date"
        TreeNode45.Name = ""
        TreeNode45.Text = "Transactions"
        TreeNode46.Name = ""
        TreeNode46.Text = "Category"
        TreeNode47.Name = ""
        TreeNode47.Text = "Order Nos"
        TreeNode48.Name = ""
        TreeNode48.Text = "Turnover"
        TreeNode49.Name = ""
        TreeNode49.Text = "Marital Status"
        TreeNode50.Name = ""
        TreeNode50.Text = "Hobbies"
        TreeNode51.Name = ""
        TreeNode51.Text = "Sports"
        TreeNode52.Name = ""
        TreeNode52.Text = "Purchase Type"
        TreeNode53.Name = ""
        TreeNode53.Text = "Finance Method"
        TreeNode54.Name = ""
        TreeNode54.Text = "Customer Care"
        TreeNode55.Name = ""
        TreeNode55.Text = "Date of Birth"
        TreeNode56.Name = ""
        TreeNode56.Text = "Sales"
        TreeNode57.Name = ""
        TreeNode57.Text = "Category"
        TreeNode58.Name = ""
        TreeNode58.Text = "Order Nos Required"
        TreeNode59.Name = ""
        TreeNode59.Text = "Turnover"
        TreeNode60.Name = ""
        TreeNode60.Text = "Franchise"
        TreeNode61.Name = ""
        TreeNode61.Text = "Non Franchise"
        TreeNode62.Name = ""
        TreeNode62.Text = "Private Workshop"
        TreeNode63.Name = ""
        TreeNode63.Text = "Government"
        TreeNode64.Name = ""
        TreeNode64.Text = "Privilege Card"
        TreeNode65.Name = ""
        TreeNode65.Text = "Customer Care"
        TreeNode66.Name = ""
        TreeNode66.Text = "Workshop"
        TreeNode67.Name = ""
        TreeNode67.Text = "Category"
        TreeNode68.Name = ""
        TreeNode68.Text = "Parts"
        TreeNode69.Name = ""
        TreeNode69.Text = "Allow Mailshots?"
        TreeNode70.Name = ""
        TreeNode70.Text = "Branch No"
        TreeNode71.Name = ""
        TreeNode71.Text = "Mosaic Group"
        TreeNode72.Name = ""
        TreeNode72.Text = "Mosaic Type"
        TreeNode73.Name = ""
        TreeNode73.Text = "Marketing"
        TreeNode74.Name = ""
        TreeNode74.Text = "Profiles"
        TreeNode75.Name = ""
        TreeNode75.Text = "Data Cleansed Flags"
        TreeNode76.Name = ""
        TreeNode76.Text = "Enquiry Source"
        TreeNode77.Name = ""
        TreeNode77.Text = "Enquiry Type"
        TreeNode78.Name = ""
        TreeNode78.Text = "Sales Executive"
        TreeNode79.Name = ""
        TreeNode79.Text = "Enquiry Date"
        TreeNode80.Name = ""
        TreeNode80.Text = "Next Contact Date"
        TreeNode81.Name = ""
        TreeNode81.Text = "Lost Sale Date"
        TreeNode82.Name = ""
        TreeNode82.Text = "Lost Sale Reason"
        TreeNode83.Name = ""
        TreeNode83.Text = "Vehicle Make"
        TreeNode84.Name = ""
        TreeNode84.Text = "Vehicle Model"
        TreeNode85.Name = ""
        TreeNode85.Text = "Sales Enquiry"
        Me.treeSelection.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode9, TreeNode37, TreeNode45, TreeNode74, TreeNode75, TreeNode85})
        Me.treeSelection.Size = New System.Drawing.Size(344, 560)
        Me.treeSelection.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.rptSelection)
        Me.GroupBox2.Location = New System.Drawing.Point(360, 311)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(693, 244)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Selection"
        '
        'rptSelection
        '
        Me.rptSelection.AllowColumnMove = False
        Me.rptSelection.AllowSort = False
        Me.rptSelection.AllowUpdate = False
        Me.rptSelection.AllowUpdateOnBlur = False
        Me.rptSelection.AlternatingRows = False
        Me.rptSelection.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSelection.Appearance.Options.UseFont = True
        Me.rptSelection.AutoFilter = True
        Me.rptSelection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptSelection.CaptionHeight = 17
        Me.rptSelection.CollapseColor = System.Drawing.Color.Black
        Me.rptSelection.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSelection.DataMember = ""
        Me.rptSelection.DataSource = Nothing
        Me.rptSelection.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = ""
        Me.rptSelection.DmsDataControl = clsDmsData1
        Me.rptSelection.ExpandColor = System.Drawing.Color.Black
        Me.rptSelection.ExportInProgress = False
        Me.rptSelection.FetchRowStyles = True
        Me.rptSelection.FilterBar = False
        Me.rptSelection.GroupBar = False
        Me.rptSelection.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptSelection.GroupSummary = DorleVo.DmsReport.GroupFooterMode.[False]
        Me.rptSelection.Heading = "Report"
        Me.rptSelection.Location = New System.Drawing.Point(5, 20)
        Me.rptSelection.MainViewStyle = DorleVo.DmsReport.ViewStyles.Standard
        Me.rptSelection.MarqueeStyle = Nothing
        Me.rptSelection.MultiSelect = False
        Me.rptSelection.Name = "rptSelection"
        Me.rptSelection.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSelection.ScrollTrack = False
        Me.rptSelection.ShowSelectedCell = True
        Me.rptSelection.Size = New System.Drawing.Size(683, 129)
        Me.rptSelection.SourceDataView = Nothing
        Me.rptSelection.TabIndex = 7
        Me.rptSelection.ToolTipController = Nothing
        Me.rptSelection.WrapCellPointer = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.btnEditSelection)
        Me.GroupBox3.Controls.Add(Me.rptAdditionalSelection)
        Me.GroupBox3.Controls.Add(Me.btnUp)
        Me.GroupBox3.Controls.Add(Me.btnAdd)
        Me.GroupBox3.Controls.Add(Me.btnDown)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(360, 478)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(693, 226)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Additional Selection"
        '
        'btnEditSelection
        '
        Me.btnEditSelection.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditSelection.Appearance.Options.UseFont = True
        Me.btnEditSelection.DefaultButton = False
        Me.btnEditSelection.Enabled = False
        Me.btnEditSelection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEditSelection.Location = New System.Drawing.Point(218, 69)
        Me.btnEditSelection.Name = "btnEditSelection"
        Me.btnEditSelection.Size = New System.Drawing.Size(65, 23)
        Me.btnEditSelection.TabIndex = 9
        Me.btnEditSelection.Text = "Edit"
        Me.btnEditSelection.UseVisualStyleBackColor = False
        '
        'rptAdditionalSelection
        '
        Me.rptAdditionalSelection.AllowColumnMove = False
        Me.rptAdditionalSelection.AllowSort = False
        Me.rptAdditionalSelection.AllowUpdate = False
        Me.rptAdditionalSelection.AllowUpdateOnBlur = False
        Me.rptAdditionalSelection.AlternatingRows = False
        Me.rptAdditionalSelection.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptAdditionalSelection.Appearance.Options.UseFont = True
        Me.rptAdditionalSelection.AutoFilter = True
        Me.rptAdditionalSelection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptAdditionalSelection.CaptionHeight = 17
        Me.rptAdditionalSelection.CollapseColor = System.Drawing.Color.Black
        Me.rptAdditionalSelection.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptAdditionalSelection.DataMember = ""
        Me.rptAdditionalSelection.DataSource = Nothing
        Me.rptAdditionalSelection.DataView = Nothing
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = ""
        Me.rptAdditionalSelection.DmsDataControl = clsDmsData2
        Me.rptAdditionalSelection.ExpandColor = System.Drawing.Color.Black
        Me.rptAdditionalSelection.ExportInProgress = False
        Me.rptAdditionalSelection.FetchRowStyles = True
        Me.rptAdditionalSelection.FilterBar = False
        Me.rptAdditionalSelection.GroupBar = False
        Me.rptAdditionalSelection.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptAdditionalSelection.GroupSummary = DorleVo.DmsReport.GroupFooterMode.[False]
        Me.rptAdditionalSelection.Heading = "Report"
        Me.rptAdditionalSelection.Location = New System.Drawing.Point(364, 20)
        Me.rptAdditionalSelection.MainViewStyle = DorleVo.DmsReport.ViewStyles.Standard
        Me.rptAdditionalSelection.MarqueeStyle = Nothing
        Me.rptAdditionalSelection.MultiSelect = False
        Me.rptAdditionalSelection.Name = "rptAdditionalSelection"
        Me.rptAdditionalSelection.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptAdditionalSelection.ScrollTrack = False
        Me.rptAdditionalSelection.ShowSelectedCell = True
        Me.rptAdditionalSelection.Size = New System.Drawing.Size(323, 116)
        Me.rptAdditionalSelection.SourceDataView = Nothing
        Me.rptAdditionalSelection.TabIndex = 8
        Me.rptAdditionalSelection.ToolTipController = Nothing
        Me.rptAdditionalSelection.WrapCellPointer = True
        '
        'btnUp
        '
        Me.btnUp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUp.Appearance.Options.UseFont = True
        Me.btnUp.DefaultButton = False
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUp.Location = New System.Drawing.Point(307, 30)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(42, 23)
        Me.btnUp.TabIndex = 6
        Me.btnUp.Text = ">>>"
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(218, 30)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(65, 23)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnDown
        '
        Me.btnDown.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDown.Appearance.Options.UseFont = True
        Me.btnDown.DefaultButton = False
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDown.Location = New System.Drawing.Point(153, 30)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(42, 23)
        Me.btnDown.TabIndex = 4
        Me.btnDown.Text = "<<<"
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(94, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(6, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "1"
        Me.Label6.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(74, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Of"
        Me.Label5.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(59, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(6, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "1"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(6, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Selection"
        Me.Label3.TextAlign = Nothing
        '
        'frmNewMarketingBuildCampaign
        '
        Me.AcceptButton = Me.btnSave
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1061, 730)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.panelSelection)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmNewMarketingBuildCampaign"
        Me.Text = "Design Marketing Campaign"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.panelSelection, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GDPRtoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.SMedia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telephone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Letter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.email.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GDPRTy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
