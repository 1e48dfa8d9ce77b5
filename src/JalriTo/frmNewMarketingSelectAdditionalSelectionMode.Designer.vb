<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewMarketingSelectAdditionalSelectionMode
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewMarketingSelectAdditionalSelectionMode))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Surname")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Address")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Telephone No")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Original Enquiry Source")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Has Email Address")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Has Mobile No")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Has Company Name")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7})
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Make")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Model")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Chassis")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Engine No")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("VIN No")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Gearbox No")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Registration No")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Reg Date")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Delivery Date")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Finance Company")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Finance Expiry")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Finance", New System.Windows.Forms.TreeNode() {TreeNode18, TreeNode19})
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sale Price")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Warranty Expiry")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mileage")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Service Due Date")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("MOT Due Date")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PMI Due Date")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("VOSA Due Date")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Last Workshop Job")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vehicle Type")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("New / Used")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Supplier")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Type")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Start Date")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Finish Date")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Service Plan", New System.Windows.Forms.TreeNode() {TreeNode31, TreeNode32, TreeNode33, TreeNode34})
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vehicle", New System.Windows.Forms.TreeNode() {TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode35})
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Date of Creation")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Parts Invoice Date")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Workshop Invoice Date")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Last Sales Order Date")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Last Sales Order Type")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Next Service Appointment")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Last Update Date")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Transactions", New System.Windows.Forms.TreeNode() {TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42, TreeNode43})
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Category")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Order Nos")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Turnover")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Marital Status")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hobbies")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sports")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Purchase Type")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Finance Method")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Care")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Date of Birth")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sales", New System.Windows.Forms.TreeNode() {TreeNode45, TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50, TreeNode51, TreeNode52, TreeNode53, TreeNode54})
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Category")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Order Nos Required")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Turnover")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Franchise")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Non Franchise")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Private Workshop")
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Government")
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Privilege Card")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Care")
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Workshop", New System.Windows.Forms.TreeNode() {TreeNode56, TreeNode57, TreeNode58, TreeNode59, TreeNode60, TreeNode61, TreeNode62, TreeNode63, TreeNode64})
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Category")
        Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Parts", New System.Windows.Forms.TreeNode() {TreeNode66})
        Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Allow Mailshots?")
        Dim TreeNode69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Branch No")
        Dim TreeNode70 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mosaic Group")
        Dim TreeNode71 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mosaic Type")
        Dim TreeNode72 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Marketing", New System.Windows.Forms.TreeNode() {TreeNode68, TreeNode69, TreeNode70, TreeNode71})
        Dim TreeNode73 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Profiles", New System.Windows.Forms.TreeNode() {TreeNode55, TreeNode65, TreeNode67, TreeNode72})
        Dim TreeNode74 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Data Cleansed Flags")
        Dim TreeNode75 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enquiry Source")
        Dim TreeNode76 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enquiry Type")
        Dim TreeNode77 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sales Executive")
        Dim TreeNode78 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enquiry Date")
        Dim TreeNode79 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Next Contact Date")
        Dim TreeNode80 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lost Sale Date")
        Dim TreeNode81 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lost Sale Reason")
        Dim TreeNode82 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vehicle Make")
        Dim TreeNode83 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vehicle Model")
        Dim TreeNode84 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sales Enquiry", New System.Windows.Forms.TreeNode() {TreeNode75, TreeNode76, TreeNode77, TreeNode78, TreeNode79, TreeNode80, TreeNode81, TreeNode82, TreeNode83})
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnSave = New DorleVo.DmsButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.treeSelection = New System.Windows.Forms.TreeView()
        Me.panelSelection = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rptSelection = New DorleVo.DmsReport()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 474)
        Me.StatusBar1.Size = New System.Drawing.Size(1181, 24)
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
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.DmsTextBox2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.DmsTextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1178, 48)
        Me.Panel1.TabIndex = 3
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = True
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(862, 13)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 7
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(312, 12)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Mailshot"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.DmsTextBox2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(233, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(90, 12)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "ListNo"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Alpha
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.treeSelection)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(353, 407)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Selection Fields"
        '
        'treeSelection
        '
        Me.treeSelection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.treeSelection.Location = New System.Drawing.Point(4, 19)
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
        TreeNode8.Text = "Customer"
        TreeNode9.Name = ""
        TreeNode9.Text = "Make"
        TreeNode10.Name = ""
        TreeNode10.Text = "Model"
        TreeNode11.Name = ""
        TreeNode11.Text = "Chassis"
        TreeNode12.Name = ""
        TreeNode12.Text = "Engine No"
        TreeNode13.Name = ""
        TreeNode13.Text = "VIN No"
        TreeNode14.Name = ""
        TreeNode14.Text = "Gearbox No"
        TreeNode15.Name = ""
        TreeNode15.Text = "Registration No"
        TreeNode16.Name = ""
        TreeNode16.Text = "Reg Date"
        TreeNode17.Name = ""
        TreeNode17.Text = "Delivery Date"
        TreeNode18.Name = ""
        TreeNode18.Text = "Finance Company"
        TreeNode19.Name = ""
        TreeNode19.Text = "Finance Expiry"
        TreeNode20.Name = ""
        TreeNode20.Text = "Finance"
        TreeNode21.Name = ""
        TreeNode21.Text = "Sale Price"
        TreeNode22.Name = ""
        TreeNode22.Text = "Warranty Expiry"
        TreeNode23.Name = ""
        TreeNode23.Text = "Mileage"
        TreeNode24.Name = ""
        TreeNode24.Text = "Service Due Date"
        TreeNode25.Name = ""
        TreeNode25.Text = "MOT Due Date"
        TreeNode26.Name = "Node0"
        TreeNode26.Text = "PMI Due Date"
        TreeNode27.Name = ""
        TreeNode27.Text = "VOSA Due Date"
        TreeNode28.Name = ""
        TreeNode28.Text = "Last Workshop Job"
        TreeNode29.Name = ""
        TreeNode29.Text = "Vehicle Type"
        TreeNode30.Name = ""
        TreeNode30.Text = "New / Used"
        TreeNode31.Name = ""
        TreeNode31.Text = "Supplier"
        TreeNode32.Name = ""
        TreeNode32.Text = "Type"
        TreeNode33.Name = ""
        TreeNode33.Text = "Start Date"
        TreeNode34.Name = ""
        TreeNode34.Text = "Finish Date"
        TreeNode35.Name = ""
        TreeNode35.Text = "Service Plan"
        TreeNode36.Name = ""
        TreeNode36.Text = "Vehicle"
        TreeNode37.Name = ""
        TreeNode37.Text = "Date of Creation"
        TreeNode38.Name = ""
        TreeNode38.Text = "Parts Invoice Date"
        TreeNode39.Name = ""
        TreeNode39.Text = "Workshop Invoice Date"
        TreeNode40.Name = ""
        TreeNode40.Text = "Last Sales Order Date"
        TreeNode41.Name = ""
        TreeNode41.Text = "Last Sales Order Type"
        TreeNode42.Name = ""
        TreeNode42.Text = "Next Service Appointment"
        TreeNode43.Name = ""
        TreeNode43.Text = "Last Update Date"
        TreeNode44.Name = ""
        TreeNode44.Text = "Transactions"
        TreeNode45.Name = ""
        TreeNode45.Text = "Category"
        TreeNode46.Name = ""
        TreeNode46.Text = "Order Nos"
        TreeNode47.Name = ""
        TreeNode47.Text = "Turnover"
        TreeNode48.Name = ""
        TreeNode48.Text = "Marital Status"
        TreeNode49.Name = ""
        TreeNode49.Text = "Hobbies"
        TreeNode50.Name = ""
        TreeNode50.Text = "Sports"
        TreeNode51.Name = ""
        TreeNode51.Text = "Purchase Type"
        TreeNode52.Name = ""
        TreeNode52.Text = "Finance Method"
        TreeNode53.Name = ""
        TreeNode53.Text = "Customer Care"
        TreeNode54.Name = ""
        TreeNode54.Text = "Date of Birth"
        TreeNode55.Name = ""
        TreeNode55.Text = "Sales"
        TreeNode56.Name = ""
        TreeNode56.Text = "Category"
        TreeNode57.Name = ""
        TreeNode57.Text = "Order Nos Required"
        TreeNode58.Name = ""
        TreeNode58.Text = "Turnover"
        TreeNode59.Name = ""
        TreeNode59.Text = "Franchise"
        TreeNode60.Name = ""
        TreeNode60.Text = "Non Franchise"
        TreeNode61.Name = ""
        TreeNode61.Text = "Private Workshop"
        TreeNode62.Name = ""
        TreeNode62.Text = "Government"
        TreeNode63.Name = ""
        TreeNode63.Text = "Privilege Card"
        TreeNode64.Name = ""
        TreeNode64.Text = "Customer Care"
        TreeNode65.Name = ""
        TreeNode65.Text = "Workshop"
        TreeNode66.Name = ""
        TreeNode66.Text = "Category"
        TreeNode67.Name = ""
        TreeNode67.Text = "Parts"
        TreeNode68.Name = ""
        TreeNode68.Text = "Allow Mailshots?"
        TreeNode69.Name = ""
        TreeNode69.Text = "Branch No"
        TreeNode70.Name = ""
        TreeNode70.Text = "Mosaic Group"
        TreeNode71.Name = ""
        TreeNode71.Text = "Mosaic Type"
        TreeNode72.Name = ""
        TreeNode72.Text = "Marketing"
        TreeNode73.Name = ""
        TreeNode73.Text = "Profiles"
        TreeNode74.Name = ""
        TreeNode74.Text = "Data Cleansed Flags"
        TreeNode75.Name = ""
        TreeNode75.Text = "Enquiry Source"
        TreeNode76.Name = ""
        TreeNode76.Text = "Enquiry Type"
        TreeNode77.Name = ""
        TreeNode77.Text = "Sales Executive"
        TreeNode78.Name = ""
        TreeNode78.Text = "Enquiry Date"
        TreeNode79.Name = ""
        TreeNode79.Text = "Next Contact Date"
        TreeNode80.Name = ""
        TreeNode80.Text = "Lost Sale Date"
        TreeNode81.Name = ""
        TreeNode81.Text = "Lost Sale Reason"
        TreeNode82.Name = ""
        TreeNode82.Text = "Vehicle Make"
        TreeNode83.Name = ""
        TreeNode83.Text = "Vehicle Model"
        TreeNode84.Name = ""
        TreeNode84.Text = "Sales Enquiry"
        Me.treeSelection.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode8, TreeNode36, TreeNode44, TreeNode73, TreeNode74, TreeNode84})
        Me.treeSelection.Size = New System.Drawing.Size(344, 383)
        Me.treeSelection.TabIndex = 0
        '
        'panelSelection
        '
        Me.panelSelection.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelSelection.Location = New System.Drawing.Point(363, 61)
        Me.panelSelection.Name = "panelSelection"
        Me.panelSelection.Size = New System.Drawing.Size(819, 224)
        Me.panelSelection.TabIndex = 6
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.rptSelection)
        Me.GroupBox2.Location = New System.Drawing.Point(363, 291)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(819, 177)
        Me.GroupBox2.TabIndex = 7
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
        Me.rptSelection.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.rptSelection.DmsDataControl = Nothing
        Me.rptSelection.ExpandColor = System.Drawing.Color.Black
        Me.rptSelection.FetchRowStyles = True
        Me.rptSelection.FilterBar = False
        Me.rptSelection.GroupBar = False
        Me.rptSelection.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptSelection.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowNone
        Me.rptSelection.Heading = "Report"
        Me.rptSelection.Location = New System.Drawing.Point(6, 19)
        Me.rptSelection.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptSelection.MarqueeStyle = Nothing
        Me.rptSelection.MultiSelect = False
        Me.rptSelection.Name = "rptSelection"
        Me.rptSelection.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSelection.ScrollTrack = False
        Me.rptSelection.ShowSelectedCell = True
        Me.rptSelection.Size = New System.Drawing.Size(805, 152)
        Me.rptSelection.SourceDataView = Nothing
        Me.rptSelection.TabIndex = 7
        Me.rptSelection.ToolTipController = Nothing
        Me.rptSelection.WrapCellPointer = True
        '
        'frmNewMarketingSelectAdditionalSelectionMode
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1186, 498)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.panelSelection)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNewMarketingSelectAdditionalSelectionMode"
        Me.Text = "Additional Selection"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.panelSelection, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents treeSelection As System.Windows.Forms.TreeView
    Friend WithEvents panelSelection As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rptSelection As DorleVo.DmsReport
End Class
