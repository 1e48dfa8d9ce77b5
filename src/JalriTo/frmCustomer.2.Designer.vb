Imports DevExpress.Utils

Partial Class frmCustomer
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomer))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.txtSalesman = New System.Windows.Forms.TextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.dcTPS1 = New DorleVo.DmsLabel()
        Me.dcTPS2 = New DorleVo.DmsLabel()
        Me.dcTPS3 = New DorleVo.DmsLabel()
        Me.dcMPS = New DorleVo.DmsLabel()
        Me.dcFPS = New DorleVo.DmsLabel()
        Me.dcGoneAway = New DorleVo.DmsLabel()
        Me.dcDeceased = New DorleVo.DmsLabel()
        Me.lblMergeAlert = New DorleVo.DmsLabel()
        Me.btnSendEmail = New DorleVo.DmsButton()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.btnReset = New DorleVo.DmsButton()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.btnSendSMS = New DorleVo.DmsButton()
        Me.btnMakeMeSalesman = New DorleVo.DmsButton()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label41 = New DorleVo.DmsLabel()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.btnSendSecondaryEmail = New DorleVo.DmsButton()
        Me.btnSendSecondarySMS = New DorleVo.DmsButton()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsGdpr1 = New DorleVo.DmsGdpr()
        Me.btnCallTelephone = New DorleVo.DmsButton()
        Me.DmsAddress1 = New DorleVo.DmsAddress()
        Me.NoteTextBox = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.StellantisPanel = New System.Windows.Forms.Panel()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DDCCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.ddcLabel1 = New DorleVo.DmsLabel()
        Me.btnCallWorkNo = New DorleVo.DmsButton()
        Me.btnCallMobile = New DorleVo.DmsButton()
        Me.btnCallSecondaryMobile = New DorleVo.DmsButton()
        Me.StellantisPanel.SuspendLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DDCCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(23, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Title"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(128, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "First Name"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(353, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Surname"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(22, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Sort Name"
        Me.Label4.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(23, 249)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Telephone No"
        Me.Label6.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(23, 281)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Fax No"
        Me.Label7.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(23, 323)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Email Address"
        Me.Label8.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(23, 389)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Work No"
        Me.Label9.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(23, 425)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Mobile No"
        Me.Label10.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(23, 492)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Enquiry Source"
        Me.Label11.TextAlign = Nothing
        Me.Label11.Visible = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(23, 530)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Salesman"
        Me.Label5.TextAlign = Nothing
        Me.Label5.Visible = False
        '
        'txtSalesman
        '
        Me.txtSalesman.BackColor = System.Drawing.Color.White
        Me.txtSalesman.Location = New System.Drawing.Point(128, 530)
        Me.txtSalesman.Name = "txtSalesman"
        Me.txtSalesman.ReadOnly = True
        Me.txtSalesman.Size = New System.Drawing.Size(200, 20)
        Me.txtSalesman.TabIndex = 27
        Me.txtSalesman.TabStop = False
        Me.txtSalesman.Tag = "Salesman"
        Me.txtSalesman.Visible = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(584, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 13)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Credit Account"
        Me.Label12.TextAlign = Nothing
        '
        'Label13
        '
        Me.Label13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(23, 565)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 26)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Special Requirements"
        Me.Label13.TextAlign = Nothing
        Me.Label13.Visible = False
        '
        'dcTPS1
        '
        Me.dcTPS1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dcTPS1.Appearance.ForeColor = System.Drawing.Color.Crimson
        Me.dcTPS1.Appearance.Options.UseFont = True
        Me.dcTPS1.Appearance.Options.UseForeColor = True
        Me.dcTPS1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dcTPS1.ImageAlign = Nothing
        Me.dcTPS1.Location = New System.Drawing.Point(409, 252)
        Me.dcTPS1.Name = "dcTPS1"
        Me.dcTPS1.Size = New System.Drawing.Size(96, 13)
        Me.dcTPS1.TabIndex = 32
        Me.dcTPS1.Text = "On TPS Register"
        Me.dcTPS1.TextAlign = Nothing
        Me.dcTPS1.Visible = False
        '
        'dcTPS2
        '
        Me.dcTPS2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dcTPS2.Appearance.ForeColor = System.Drawing.Color.Crimson
        Me.dcTPS2.Appearance.Options.UseFont = True
        Me.dcTPS2.Appearance.Options.UseForeColor = True
        Me.dcTPS2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dcTPS2.ImageAlign = Nothing
        Me.dcTPS2.Location = New System.Drawing.Point(388, 394)
        Me.dcTPS2.Name = "dcTPS2"
        Me.dcTPS2.Size = New System.Drawing.Size(96, 13)
        Me.dcTPS2.TabIndex = 33
        Me.dcTPS2.Text = "On TPS Register"
        Me.dcTPS2.TextAlign = Nothing
        Me.dcTPS2.Visible = False
        '
        'dcTPS3
        '
        Me.dcTPS3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dcTPS3.Appearance.ForeColor = System.Drawing.Color.Crimson
        Me.dcTPS3.Appearance.Options.UseFont = True
        Me.dcTPS3.Appearance.Options.UseForeColor = True
        Me.dcTPS3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dcTPS3.ImageAlign = Nothing
        Me.dcTPS3.Location = New System.Drawing.Point(461, 431)
        Me.dcTPS3.Name = "dcTPS3"
        Me.dcTPS3.Size = New System.Drawing.Size(96, 13)
        Me.dcTPS3.TabIndex = 34
        Me.dcTPS3.Text = "On TPS Register"
        Me.dcTPS3.TextAlign = Nothing
        Me.dcTPS3.Visible = False
        '
        'dcMPS
        '
        Me.dcMPS.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dcMPS.Appearance.ForeColor = System.Drawing.Color.Crimson
        Me.dcMPS.Appearance.Options.UseFont = True
        Me.dcMPS.Appearance.Options.UseForeColor = True
        Me.dcMPS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dcMPS.ImageAlign = Nothing
        Me.dcMPS.Location = New System.Drawing.Point(354, 202)
        Me.dcMPS.Name = "dcMPS"
        Me.dcMPS.Size = New System.Drawing.Size(98, 13)
        Me.dcMPS.TabIndex = 35
        Me.dcMPS.Text = "On MPS Register"
        Me.dcMPS.TextAlign = Nothing
        Me.dcMPS.Visible = False
        '
        'dcFPS
        '
        Me.dcFPS.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dcFPS.Appearance.ForeColor = System.Drawing.Color.Crimson
        Me.dcFPS.Appearance.Options.UseFont = True
        Me.dcFPS.Appearance.Options.UseForeColor = True
        Me.dcFPS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dcFPS.ImageAlign = Nothing
        Me.dcFPS.Location = New System.Drawing.Point(354, 221)
        Me.dcFPS.Name = "dcFPS"
        Me.dcFPS.Size = New System.Drawing.Size(95, 13)
        Me.dcFPS.TabIndex = 36
        Me.dcFPS.Text = "On FPS Register"
        Me.dcFPS.TextAlign = Nothing
        Me.dcFPS.Visible = False
        '
        'dcGoneAway
        '
        Me.dcGoneAway.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dcGoneAway.Appearance.ForeColor = System.Drawing.Color.Crimson
        Me.dcGoneAway.Appearance.Options.UseFont = True
        Me.dcGoneAway.Appearance.Options.UseForeColor = True
        Me.dcGoneAway.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.dcGoneAway.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dcGoneAway.ImageAlign = Nothing
        Me.dcGoneAway.Location = New System.Drawing.Point(353, 153)
        Me.dcGoneAway.Name = "dcGoneAway"
        Me.dcGoneAway.Size = New System.Drawing.Size(135, 43)
        Me.dcGoneAway.TabIndex = 37
        Me.dcGoneAway.Text = "Address not current " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Customer GONE AWAY"
        Me.dcGoneAway.TextAlign = Nothing
        Me.dcGoneAway.Visible = False
        '
        'dcDeceased
        '
        Me.dcDeceased.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dcDeceased.Appearance.ForeColor = System.Drawing.Color.Crimson
        Me.dcDeceased.Appearance.Options.UseFont = True
        Me.dcDeceased.Appearance.Options.UseForeColor = True
        Me.dcDeceased.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dcDeceased.ImageAlign = Nothing
        Me.dcDeceased.Location = New System.Drawing.Point(354, 76)
        Me.dcDeceased.Name = "dcDeceased"
        Me.dcDeceased.Size = New System.Drawing.Size(130, 13)
        Me.dcDeceased.TabIndex = 38
        Me.dcDeceased.Text = "POSSIBLY DECEASED"
        Me.dcDeceased.TextAlign = Nothing
        Me.dcDeceased.Visible = False
        '
        'lblMergeAlert
        '
        Me.lblMergeAlert.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMergeAlert.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblMergeAlert.Appearance.Options.UseFont = True
        Me.lblMergeAlert.Appearance.Options.UseForeColor = True
        Me.lblMergeAlert.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblMergeAlert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMergeAlert.ImageAlign = Nothing
        Me.lblMergeAlert.Location = New System.Drawing.Point(353, 103)
        Me.lblMergeAlert.Name = "lblMergeAlert"
        Me.lblMergeAlert.Size = New System.Drawing.Size(146, 39)
        Me.lblMergeAlert.TabIndex = 40
        Me.lblMergeAlert.Text = "Customer Merge Pending" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please save the record to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "confirm this update!"
        Me.lblMergeAlert.TextAlign = Nothing
        Me.lblMergeAlert.Visible = False
        '
        'btnSendEmail
        '
        Me.btnSendEmail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSendEmail.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendEmail.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSendEmail.Appearance.Options.UseBackColor = True
        Me.btnSendEmail.Appearance.Options.UseFont = True
        Me.btnSendEmail.Appearance.Options.UseForeColor = True
        Me.btnSendEmail.DefaultButton = False
        Me.btnSendEmail.DmsDataControl = Nothing
        Me.btnSendEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendEmail.Location = New System.Drawing.Point(354, 320)
        Me.btnSendEmail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendEmail.Name = "btnSendEmail"
        Me.btnSendEmail.Size = New System.Drawing.Size(72, 23)
        Me.btnSendEmail.TabIndex = 17
        Me.btnSendEmail.TabStop = False
        Me.btnSendEmail.Text = "Send Email"
        Me.btnSendEmail.UseVisualStyleBackColor = False
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 8
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(128, 565)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "Customer"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(412, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 29
        Me.DmsTextBox14.TabStop = False
        Me.DmsTextBox14.Tag = "Special Requirements"
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.DmsTextBox14.Visible = False
        Me.DmsTextBox14.Vmc = 0
        Me.DmsTextBox14.WordWrap = False
        '
        'btnReset
        '
        Me.btnReset.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnReset.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnReset.Appearance.Options.UseBackColor = True
        Me.btnReset.Appearance.Options.UseFont = True
        Me.btnReset.Appearance.Options.UseForeColor = True
        Me.btnReset.DefaultButton = False
        Me.btnReset.DmsDataControl = Nothing
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Location = New System.Drawing.Point(858, 40)
        Me.btnReset.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 23)
        Me.btnReset.TabIndex = 29
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 6
        Me.DmsAccountList1.DepartmentUsage = "ALL"
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(584, 40)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Customer"
        Me.DmsAccountList1.Size = New System.Drawing.Size(269, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 28
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.Sales
        Me.DmsAccountList1.Vmc = 0
        '
        'btnSendSMS
        '
        Me.btnSendSMS.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSendSMS.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendSMS.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSendSMS.Appearance.Options.UseBackColor = True
        Me.btnSendSMS.Appearance.Options.UseFont = True
        Me.btnSendSMS.Appearance.Options.UseForeColor = True
        Me.btnSendSMS.DefaultButton = False
        Me.btnSendSMS.DmsDataControl = Nothing
        Me.btnSendSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendSMS.Location = New System.Drawing.Point(372, 426)
        Me.btnSendSMS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendSMS.Name = "btnSendSMS"
        Me.btnSendSMS.Size = New System.Drawing.Size(72, 23)
        Me.btnSendSMS.TabIndex = 23
        Me.btnSendSMS.Text = "Send SMS"
        Me.btnSendSMS.UseVisualStyleBackColor = False
        '
        'btnMakeMeSalesman
        '
        Me.btnMakeMeSalesman.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMakeMeSalesman.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMakeMeSalesman.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMakeMeSalesman.Appearance.Options.UseBackColor = True
        Me.btnMakeMeSalesman.Appearance.Options.UseFont = True
        Me.btnMakeMeSalesman.Appearance.Options.UseForeColor = True
        Me.btnMakeMeSalesman.DefaultButton = False
        Me.btnMakeMeSalesman.DmsDataControl = Nothing
        Me.btnMakeMeSalesman.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMakeMeSalesman.Location = New System.Drawing.Point(354, 528)
        Me.btnMakeMeSalesman.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMakeMeSalesman.Name = "btnMakeMeSalesman"
        Me.btnMakeMeSalesman.Size = New System.Drawing.Size(75, 23)
        Me.btnMakeMeSalesman.TabIndex = 28
        Me.btnMakeMeSalesman.Text = "Set"
        Me.btnMakeMeSalesman.UseVisualStyleBackColor = False
        Me.btnMakeMeSalesman.Visible = False
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 14
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = True
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Customer"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(128, 492)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "FIRST.CONTACT"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(200, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 26
        Me.DmsLookup1.Tag = "Enquiry Source"
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Visible = False
        Me.DmsLookup1.Vmc = 0
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 4
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(128, 425)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "Customer"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox13.Svmc = 1
        Me.DmsTextBox13.TabIndex = 22
        Me.DmsTextBox13.Tag = "Mobile No"
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.DmsTextBox13.Vmc = 5
        Me.DmsTextBox13.WordWrap = False
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 4
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(208, 389)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "Customer"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox12.Svmc = 2
        Me.DmsTextBox12.TabIndex = 21
        Me.DmsTextBox12.TabStop = False
        Me.DmsTextBox12.Tag = "Work Telephone"
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.DmsTextBox12.Vmc = 4
        Me.DmsTextBox12.WordWrap = False
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 4
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(128, 389)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "Customer"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox11.Svmc = 1
        Me.DmsTextBox11.TabIndex = 20
        Me.DmsTextBox11.TabStop = False
        Me.DmsTextBox11.Tag = "Work STD"
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.DmsTextBox11.Vmc = 4
        Me.DmsTextBox11.WordWrap = False
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 4
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(128, 321)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Customer"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox10.Svmc = 1
        Me.DmsTextBox10.TabIndex = 16
        Me.DmsTextBox10.Tag = "Email Address"
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Email
        Me.DmsTextBox10.Vmc = 3
        Me.DmsTextBox10.WordWrap = False
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 4
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(208, 281)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "Customer"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox9.Svmc = 2
        Me.DmsTextBox9.TabIndex = 15
        Me.DmsTextBox9.TabStop = False
        Me.DmsTextBox9.Tag = "Fax No"
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.DmsTextBox9.Vmc = 2
        Me.DmsTextBox9.WordWrap = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 4
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(128, 281)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Customer"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox8.Svmc = 1
        Me.DmsTextBox8.TabIndex = 14
        Me.DmsTextBox8.TabStop = False
        Me.DmsTextBox8.Tag = "Fax STD"
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.DmsTextBox8.Vmc = 2
        Me.DmsTextBox8.WordWrap = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 4
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(208, 249)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Customer"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox7.Svmc = 2
        Me.DmsTextBox7.TabIndex = 13
        Me.DmsTextBox7.Tag = "Telephone No"
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.DmsTextBox7.Vmc = 1
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 4
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(128, 249)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Customer"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox6.Svmc = 1
        Me.DmsTextBox6.TabIndex = 12
        Me.DmsTextBox6.Tag = "Telephone STD"
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.DmsTextBox6.Vmc = 1
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 3
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(128, 72)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Customer"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 4
        Me.DmsTextBox5.TabStop = False
        Me.DmsTextBox5.Tag = "Sort Name"
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 1
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(351, 40)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Customer"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(154, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 3
        Me.DmsTextBox4.Tag = "Surname"
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.PropperCase
        Me.DmsTextBox4.Vmc = 3
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(128, 40)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Customer"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Tag = "First Name"
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.CaptialiseAllFirstLetters
        Me.DmsTextBox2.Vmc = 2
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(21, 40)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Customer"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(82, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Tag = "Title"
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.CaptialiseAllFirstLetters
        Me.DmsTextBox1.Vmc = 1
        Me.DmsTextBox1.WordWrap = False
        '
        'Label41
        '
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label41.ImageAlign = Nothing
        Me.Label41.Location = New System.Drawing.Point(23, 354)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(78, 13)
        Me.Label41.TabIndex = 44
        Me.Label41.Text = "Secondary Email"
        Me.Label41.TextAlign = "MiddleRight"
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 4
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(128, 353)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "Customer"
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox23.Svmc = 2
        Me.DmsTextBox23.TabIndex = 18
        Me.DmsTextBox23.TabStop = False
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Email
        Me.DmsTextBox23.Vmc = 3
        Me.DmsTextBox23.WordWrap = False
        '
        'btnSendSecondaryEmail
        '
        Me.btnSendSecondaryEmail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSendSecondaryEmail.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendSecondaryEmail.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSendSecondaryEmail.Appearance.Options.UseBackColor = True
        Me.btnSendSecondaryEmail.Appearance.Options.UseFont = True
        Me.btnSendSecondaryEmail.Appearance.Options.UseForeColor = True
        Me.btnSendSecondaryEmail.DefaultButton = False
        Me.btnSendSecondaryEmail.DmsDataControl = Nothing
        Me.btnSendSecondaryEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendSecondaryEmail.Location = New System.Drawing.Point(354, 353)
        Me.btnSendSecondaryEmail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendSecondaryEmail.Name = "btnSendSecondaryEmail"
        Me.btnSendSecondaryEmail.Size = New System.Drawing.Size(72, 23)
        Me.btnSendSecondaryEmail.TabIndex = 19
        Me.btnSendSecondaryEmail.TabStop = False
        Me.btnSendSecondaryEmail.Text = "Send Email"
        Me.btnSendSecondaryEmail.UseVisualStyleBackColor = False
        Me.btnSendSecondaryEmail.Visible = False
        '
        'btnSendSecondarySMS
        '
        Me.btnSendSecondarySMS.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSendSecondarySMS.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendSecondarySMS.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSendSecondarySMS.Appearance.Options.UseBackColor = True
        Me.btnSendSecondarySMS.Appearance.Options.UseFont = True
        Me.btnSendSecondarySMS.Appearance.Options.UseForeColor = True
        Me.btnSendSecondarySMS.DefaultButton = False
        Me.btnSendSecondarySMS.DmsDataControl = Nothing
        Me.btnSendSecondarySMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendSecondarySMS.Location = New System.Drawing.Point(372, 459)
        Me.btnSendSecondarySMS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendSecondarySMS.Name = "btnSendSecondarySMS"
        Me.btnSendSecondarySMS.Size = New System.Drawing.Size(72, 23)
        Me.btnSendSecondarySMS.TabIndex = 25
        Me.btnSendSecondarySMS.Text = "Send SMS"
        Me.btnSendSecondarySMS.UseVisualStyleBackColor = False
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 4
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(128, 458)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "Customer"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox15.Svmc = 2
        Me.DmsTextBox15.TabIndex = 24
        Me.DmsTextBox15.Tag = "Mobile No"
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.DmsTextBox15.Vmc = 5
        Me.DmsTextBox15.WordWrap = False
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(23, 458)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 13)
        Me.Label14.TabIndex = 47
        Me.Label14.Text = "Secondary Mobile No"
        Me.Label14.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(584, 74)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(89, 13)
        Me.DmsLabel1.TabIndex = 49
        Me.DmsLabel1.Text = "Marketing Settings"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsGdpr1
        '
        Me.DmsGdpr1.DmsDataControl = Nothing
        Me.DmsGdpr1.DmsRecordName = "Customer"
        Me.DmsGdpr1.gdprReadOnly = False
        Me.DmsGdpr1.Location = New System.Drawing.Point(581, 95)
        Me.DmsGdpr1.Name = "DmsGdpr1"
        Me.DmsGdpr1.Size = New System.Drawing.Size(403, 250)
        Me.DmsGdpr1.TabIndex = 50
        '
        'btnCallTelephone
        '
        Me.btnCallTelephone.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCallTelephone.Appearance.Options.UseFont = True
        Me.btnCallTelephone.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnCallTelephone.DefaultButton = False
        Me.btnCallTelephone.DmsDataControl = Nothing
        Me.btnCallTelephone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCallTelephone.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCallTelephone.ImageOptions.SvgImage = CType(resources.GetObject("btnCallTelephone.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCallTelephone.Location = New System.Drawing.Point(334, 249)
        Me.btnCallTelephone.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCallTelephone.Name = "btnCallTelephone"
        Me.btnCallTelephone.Size = New System.Drawing.Size(32, 24)
        Me.btnCallTelephone.TabIndex = 51
        Me.btnCallTelephone.UseVisualStyleBackColor = False
        Me.btnCallTelephone.Visible = False
        '
        'DmsAddress1
        '
        Me.DmsAddress1.Amc = 2
        Me.DmsAddress1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAddress1.Appearance.Options.UseFont = True
        Me.DmsAddress1.DmsDataControl = Nothing
        Me.DmsAddress1.DmsRecordName = "Customer"
        Me.DmsAddress1.HouseNo = Nothing
        Me.DmsAddress1.Location = New System.Drawing.Point(16, 102)
        Me.DmsAddress1.Name = "DmsAddress1"
        Me.DmsAddress1.NonUK = False
        Me.DmsAddress1.PostCode = Nothing
        Me.DmsAddress1.SimplyPostCodeMessage = ""
        Me.DmsAddress1.Size = New System.Drawing.Size(312, 144)
        Me.DmsAddress1.TabIndex = 6
        Me.DmsAddress1.WholeAddress = Nothing
        '
        'NoteTextBox
        '
        Me.NoteTextBox.AIPrompt = ""
        Me.NoteTextBox.Amc = 40
        Me.NoteTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteTextBox.Appearance.Options.UseFont = True
        Me.NoteTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.NoteTextBox.DmsDataControl = Nothing
        Me.NoteTextBox.HintText = ""
        Me.NoteTextBox.IsModified = False
        Me.NoteTextBox.IsSage = False
        Me.NoteTextBox.Location = New System.Drawing.Point(128, 602)
        Me.NoteTextBox.MultiLine = True
        Me.NoteTextBox.MultiLineSeperator = "ü"
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.Password = False
        Me.NoteTextBox.ReadOnly = False
        Me.NoteTextBox.RecordName = "Customer"
        Me.NoteTextBox.SelectionStart = 0
        Me.NoteTextBox.Size = New System.Drawing.Size(412, 136)
        Me.NoteTextBox.Svmc = 0
        Me.NoteTextBox.TabIndex = 53
        Me.NoteTextBox.Tag = "Email Address"
        Me.NoteTextBox.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.NoteTextBox.Vmc = 0
        Me.NoteTextBox.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(23, 609)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(28, 13)
        Me.DmsLabel2.TabIndex = 52
        Me.DmsLabel2.Text = "Notes"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'StellantisPanel
        '
        Me.StellantisPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StellantisPanel.Controls.Add(Me.DmsLabel8)
        Me.StellantisPanel.Controls.Add(Me.DmsTextBox18)
        Me.StellantisPanel.Controls.Add(Me.DmsLabel7)
        Me.StellantisPanel.Controls.Add(Me.DmsLabel6)
        Me.StellantisPanel.Controls.Add(Me.DmsTextBox17)
        Me.StellantisPanel.Controls.Add(Me.DmsTextBox16)
        Me.StellantisPanel.Controls.Add(Me.DmsCheckBox4)
        Me.StellantisPanel.Controls.Add(Me.DmsCheckBox5)
        Me.StellantisPanel.Controls.Add(Me.DmsCheckBox2)
        Me.StellantisPanel.Controls.Add(Me.DmsCheckBox3)
        Me.StellantisPanel.Controls.Add(Me.DmsCheckBox1)
        Me.StellantisPanel.Controls.Add(Me.DDCCheckBox1)
        Me.StellantisPanel.Controls.Add(Me.DmsLabel5)
        Me.StellantisPanel.Controls.Add(Me.DmsLabel4)
        Me.StellantisPanel.Controls.Add(Me.DmsLabel3)
        Me.StellantisPanel.Controls.Add(Me.ddcLabel1)
        Me.StellantisPanel.Location = New System.Drawing.Point(639, 406)
        Me.StellantisPanel.Name = "StellantisPanel"
        Me.StellantisPanel.Size = New System.Drawing.Size(322, 203)
        Me.StellantisPanel.TabIndex = 54
        Me.StellantisPanel.Visible = False
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(10, 181)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(58, 13)
        Me.DmsLabel8.TabIndex = 65
        Me.DmsLabel8.Text = "PSA CRM ID"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 47
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(80, 178)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "Customer"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(79, 20)
        Me.DmsTextBox18.Svmc = 1
        Me.DmsTextBox18.TabIndex = 64
        Me.DmsTextBox18.TabStop = False
        Me.DmsTextBox18.Tag = "Work STD"
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.DmsTextBox18.Vmc = 1
        Me.DmsTextBox18.WordWrap = False
        '
        'DmsLabel7
        '
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(178, 146)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(23, 13)
        Me.DmsLabel7.TabIndex = 63
        Me.DmsLabel7.Text = "Date"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(10, 146)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(61, 13)
        Me.DmsLabel6.TabIndex = 62
        Me.DmsLabel6.Text = "Document Id"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 46
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(211, 143)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "Customer"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(100, 19)
        Me.DmsTextBox17.Svmc = 1
        Me.DmsTextBox17.TabIndex = 61
        Me.DmsTextBox17.TabStop = False
        Me.DmsTextBox17.Tag = "Work STD"
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.DecimalUKFormat
        Me.DmsTextBox17.Vmc = 1
        Me.DmsTextBox17.WordWrap = False
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 45
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(80, 143)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "Customer"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(79, 20)
        Me.DmsTextBox16.Svmc = 1
        Me.DmsTextBox16.TabIndex = 60
        Me.DmsTextBox16.TabStop = False
        Me.DmsTextBox16.Tag = "Work STD"
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.AllCharacters
        Me.DmsTextBox16.Vmc = 1
        Me.DmsTextBox16.WordWrap = False
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 44
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = Nothing
        Me.DmsCheckBox4.Location = New System.Drawing.Point(185, 109)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Stellantis Europe SpA"
        Me.DmsCheckBox4.RecordName = "Customer"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(125, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 59
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 2
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 44
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = Nothing
        Me.DmsCheckBox5.Location = New System.Drawing.Point(115, 109)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Dealer"
        Me.DmsCheckBox5.RecordName = "Customer"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(62, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 58
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 1
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 43
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(185, 84)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Stellantis Europe SpA"
        Me.DmsCheckBox2.RecordName = "Customer"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(125, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 57
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 2
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 43
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = Nothing
        Me.DmsCheckBox3.Location = New System.Drawing.Point(115, 84)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Dealer"
        Me.DmsCheckBox3.RecordName = "Customer"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(62, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 56
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 1
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 42
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(185, 58)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Stellantis Europe SpA"
        Me.DmsCheckBox1.RecordName = "Customer"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(125, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 55
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 2
        '
        'DDCCheckBox1
        '
        Me.DDCCheckBox1.Amc = 42
        Me.DDCCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DDCCheckBox1.DmsDataControl = Nothing
        Me.DDCCheckBox1.enabled = True
        Me.DDCCheckBox1.FlatStyle = Nothing
        Me.DDCCheckBox1.Location = New System.Drawing.Point(115, 58)
        Me.DDCCheckBox1.Name = "DDCCheckBox1"
        Me.DDCCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DDCCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DDCCheckBox1.Properties.Caption = "Dealer"
        Me.DDCCheckBox1.RecordName = "Customer"
        Me.DDCCheckBox1.Size = New System.Drawing.Size(62, 19)
        Me.DDCCheckBox1.Svmc = 0
        Me.DDCCheckBox1.TabIndex = 54
        Me.DDCCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DDCCheckBox1.TextImageRelation = Nothing
        Me.DDCCheckBox1.UseVisualStyleBackColor = False
        Me.DDCCheckBox1.Vmc = 1
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(11, 113)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(82, 13)
        Me.DmsLabel5.TabIndex = 53
        Me.DmsLabel5.Text = "Join our Partners"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(10, 87)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(81, 13)
        Me.DmsLabel4.TabIndex = 52
        Me.DmsLabel4.Text = "Get better deals "
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(10, 61)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(63, 13)
        Me.DmsLabel3.TabIndex = 51
        Me.DmsLabel3.Text = "Stay in touch"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'ddcLabel1
        '
        Me.ddcLabel1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddcLabel1.Appearance.Options.UseFont = True
        Me.ddcLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ddcLabel1.ImageAlign = Nothing
        Me.ddcLabel1.Location = New System.Drawing.Point(115, 16)
        Me.ddcLabel1.Name = "ddcLabel1"
        Me.ddcLabel1.Size = New System.Drawing.Size(97, 16)
        Me.ddcLabel1.TabIndex = 50
        Me.ddcLabel1.Text = "Stellantis Opt Ins"
        Me.ddcLabel1.TextAlign = Nothing
        '
        'btnCallWorkNo
        '
        Me.btnCallWorkNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCallWorkNo.Appearance.Options.UseFont = True
        Me.btnCallWorkNo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnCallWorkNo.DefaultButton = False
        Me.btnCallWorkNo.DmsDataControl = Nothing
        Me.btnCallWorkNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCallWorkNo.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCallWorkNo.ImageOptions.SvgImage = CType(resources.GetObject("btnCallWorkNo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCallWorkNo.Location = New System.Drawing.Point(334, 389)
        Me.btnCallWorkNo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCallWorkNo.Name = "btnCallWorkNo"
        Me.btnCallWorkNo.Size = New System.Drawing.Size(32, 24)
        Me.btnCallWorkNo.TabIndex = 55
        Me.btnCallWorkNo.UseVisualStyleBackColor = False
        Me.btnCallWorkNo.Visible = False
        '
        'btnCallMobile
        '
        Me.btnCallMobile.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCallMobile.Appearance.Options.UseFont = True
        Me.btnCallMobile.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnCallMobile.DefaultButton = False
        Me.btnCallMobile.DmsDataControl = Nothing
        Me.btnCallMobile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCallMobile.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCallMobile.ImageOptions.SvgImage = CType(resources.GetObject("btnCallMobile.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCallMobile.Location = New System.Drawing.Point(334, 423)
        Me.btnCallMobile.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCallMobile.Name = "btnCallMobile"
        Me.btnCallMobile.Size = New System.Drawing.Size(32, 24)
        Me.btnCallMobile.TabIndex = 56
        Me.btnCallMobile.UseVisualStyleBackColor = False
        Me.btnCallMobile.Visible = False
        '
        'btnCallSecondaryMobile
        '
        Me.btnCallSecondaryMobile.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCallSecondaryMobile.Appearance.Options.UseFont = True
        Me.btnCallSecondaryMobile.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnCallSecondaryMobile.DefaultButton = False
        Me.btnCallSecondaryMobile.DmsDataControl = Nothing
        Me.btnCallSecondaryMobile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCallSecondaryMobile.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCallSecondaryMobile.ImageOptions.SvgImage = CType(resources.GetObject("btnCallSecondaryMobile.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCallSecondaryMobile.Location = New System.Drawing.Point(334, 457)
        Me.btnCallSecondaryMobile.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCallSecondaryMobile.Name = "btnCallSecondaryMobile"
        Me.btnCallSecondaryMobile.Size = New System.Drawing.Size(32, 24)
        Me.btnCallSecondaryMobile.TabIndex = 57
        Me.btnCallSecondaryMobile.UseVisualStyleBackColor = False
        Me.btnCallSecondaryMobile.Visible = False
        '
        'frmCustomer
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(996, 772)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCallSecondaryMobile)
        Me.Controls.Add(Me.btnCallMobile)
        Me.Controls.Add(Me.btnCallWorkNo)
        Me.Controls.Add(Me.StellantisPanel)
        Me.Controls.Add(Me.NoteTextBox)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsAddress1)
        Me.Controls.Add(Me.btnCallTelephone)
        Me.Controls.Add(Me.DmsGdpr1)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.btnSendSecondarySMS)
        Me.Controls.Add(Me.DmsTextBox15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.btnSendSecondaryEmail)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.DmsTextBox23)
        Me.Controls.Add(Me.lblMergeAlert)
        Me.Controls.Add(Me.btnSendEmail)
        Me.Controls.Add(Me.dcDeceased)
        Me.Controls.Add(Me.dcGoneAway)
        Me.Controls.Add(Me.dcFPS)
        Me.Controls.Add(Me.dcMPS)
        Me.Controls.Add(Me.dcTPS3)
        Me.Controls.Add(Me.dcTPS2)
        Me.Controls.Add(Me.dcTPS1)
        Me.Controls.Add(Me.DmsTextBox14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnSendSMS)
        Me.Controls.Add(Me.btnMakeMeSalesman)
        Me.Controls.Add(Me.txtSalesman)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.DmsTextBox13)
        Me.Controls.Add(Me.DmsTextBox12)
        Me.Controls.Add(Me.DmsTextBox11)
        Me.Controls.Add(Me.DmsTextBox10)
        Me.Controls.Add(Me.DmsTextBox9)
        Me.Controls.Add(Me.DmsTextBox8)
        Me.Controls.Add(Me.DmsTextBox7)
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Enabled = False
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmCustomer.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCustomer.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCustomer"
        Me.Text = "Personal Details [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox9, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox10, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox11, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox12, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox13, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.txtSalesman, 0)
        Me.Controls.SetChildIndex(Me.btnMakeMeSalesman, 0)
        Me.Controls.SetChildIndex(Me.btnSendSMS, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList1, 0)
        Me.Controls.SetChildIndex(Me.btnReset, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox14, 0)
        Me.Controls.SetChildIndex(Me.dcTPS1, 0)
        Me.Controls.SetChildIndex(Me.dcTPS2, 0)
        Me.Controls.SetChildIndex(Me.dcTPS3, 0)
        Me.Controls.SetChildIndex(Me.dcMPS, 0)
        Me.Controls.SetChildIndex(Me.dcFPS, 0)
        Me.Controls.SetChildIndex(Me.dcGoneAway, 0)
        Me.Controls.SetChildIndex(Me.dcDeceased, 0)
        Me.Controls.SetChildIndex(Me.btnSendEmail, 0)
        Me.Controls.SetChildIndex(Me.lblMergeAlert, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox23, 0)
        Me.Controls.SetChildIndex(Me.Label41, 0)
        Me.Controls.SetChildIndex(Me.btnSendSecondaryEmail, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox15, 0)
        Me.Controls.SetChildIndex(Me.btnSendSecondarySMS, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsGdpr1, 0)
        Me.Controls.SetChildIndex(Me.btnCallTelephone, 0)
        Me.Controls.SetChildIndex(Me.DmsAddress1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.NoteTextBox, 0)
        Me.Controls.SetChildIndex(Me.StellantisPanel, 0)
        Me.Controls.SetChildIndex(Me.btnCallWorkNo, 0)
        Me.Controls.SetChildIndex(Me.btnCallMobile, 0)
        Me.Controls.SetChildIndex(Me.btnCallSecondaryMobile, 0)
        Me.StellantisPanel.ResumeLayout(False)
        Me.StellantisPanel.PerformLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DDCCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
