<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMimetoSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMimetoSetup))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.txtHost = New System.Windows.Forms.TextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.lvwJobs = New System.Windows.Forms.ListView()
        Me.CODECOL = New System.Windows.Forms.ColumnHeader()
        Me.DESCCOL = New System.Windows.Forms.ColumnHeader()
        Me.SolrifenButton5 = New DorleVo.DmsButton()
        Me.SolrifenButton6 = New DorleVo.DmsButton()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtJangoAssetsUrl = New System.Windows.Forms.TextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.lvwEmailCats = New System.Windows.Forms.ListView()
        Me.job = New System.Windows.Forms.ColumnHeader()
        Me.code = New System.Windows.Forms.ColumnHeader()
        Me.txtJangoPassword = New System.Windows.Forms.TextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.txtJangoUsername = New System.Windows.Forms.TextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.txtJangoClientRef = New System.Windows.Forms.TextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.pnlColThree = New System.Windows.Forms.Panel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.pnlColTwo = New System.Windows.Forms.Panel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.pnlColOne = New System.Windows.Forms.Panel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.lvwCodes = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.SolrifenButton1 = New DorleVo.DmsButton()
        Me.SolrifenButton2 = New DorleVo.DmsButton()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.SolrifenButton3 = New DorleVo.DmsButton()
        Me.SolrifenButton4 = New DorleVo.DmsButton()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlColThree.SuspendLayout()
        Me.pnlColTwo.SuspendLayout()
        Me.pnlColOne.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 695)
        Me.StatusBar1.Size = New System.Drawing.Size(504, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(504, 216)
        Me.Panel1.TabIndex = 2
        '
        'CheckBox1
        '
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.IndianRed
        Me.CheckBox1.Location = New System.Drawing.Point(8, 184)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(457, 25)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "I Understand the consequences and would like to continue"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.txtUser)
        Me.Panel5.Controls.Add(Me.txtHost)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Location = New System.Drawing.Point(8, 128)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(368, 40)
        Me.Panel5.TabIndex = 8
        '
        'txtUser
        '
        Me.txtUser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUser.Location = New System.Drawing.Point(48, 8)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(112, 20)
        Me.txtUser.TabIndex = 1
        Me.txtUser.Text = "Sam"
        '
        'txtHost
        '
        Me.txtHost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHost.Location = New System.Drawing.Point(232, 8)
        Me.txtHost.Name = "txtHost"
        Me.txtHost.Size = New System.Drawing.Size(112, 20)
        Me.txtHost.TabIndex = 2
        Me.txtHost.Text = "192.168.0.1"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(168, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "IP Address"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "User"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.Location = New System.Drawing.Point(8, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(480, 32)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "If you are unsure about using this facility then please seek advice from the SOLRIFEN Ltd Development Department."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 56)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(80, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(408, 72)
        Me.Label1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(0, 224)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(504, 416)
        Me.Panel2.TabIndex = 3
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Panel9)
        Me.Panel6.Controls.Add(Me.lvwJobs)
        Me.Panel6.Controls.Add(Me.SolrifenButton5)
        Me.Panel6.Controls.Add(Me.SolrifenButton6)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Location = New System.Drawing.Point(288, 8)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(208, 168)
        Me.Panel6.TabIndex = 11
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label13)
        Me.Panel9.Location = New System.Drawing.Point(0, 24)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(208, 18)
        Me.Panel9.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(2, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 14)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Description"
        '
        'lvwJobs
        '
        Me.lvwJobs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwJobs.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CODECOL, Me.DESCCOL})
        Me.lvwJobs.FullRowSelect = True
        Me.lvwJobs.Location = New System.Drawing.Point(-2, 24)
        Me.lvwJobs.MultiSelect = False
        Me.lvwJobs.Name = "lvwJobs"
        Me.lvwJobs.Size = New System.Drawing.Size(210, 106)
        Me.lvwJobs.TabIndex = 0
        Me.lvwJobs.UseCompatibleStateImageBehavior = False
        Me.lvwJobs.View = System.Windows.Forms.View.Details
        '
        'CODECOL
        '
        Me.CODECOL.Text = "Method"
        '
        'DESCCOL
        '
        Me.DESCCOL.Width = 150
        '
        'SolrifenButton5
        '
        Me.SolrifenButton5.BackColor = System.Drawing.Color.MediumBlue
        Me.SolrifenButton5.DefaultButton = False
        Me.SolrifenButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SolrifenButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenButton5.ForeColor = System.Drawing.Color.White
        Me.SolrifenButton5.Location = New System.Drawing.Point(128, 136)
        Me.SolrifenButton5.Name = "SolrifenButton5"
        Me.SolrifenButton5.Size = New System.Drawing.Size(32, 24)
        Me.SolrifenButton5.TabIndex = 5
        Me.SolrifenButton5.Text = "+"
        Me.SolrifenButton5.UseVisualStyleBackColor = False
        '
        'SolrifenButton6
        '
        Me.SolrifenButton6.BackColor = System.Drawing.Color.MediumBlue
        Me.SolrifenButton6.DefaultButton = False
        Me.SolrifenButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SolrifenButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenButton6.ForeColor = System.Drawing.Color.White
        Me.SolrifenButton6.Location = New System.Drawing.Point(168, 136)
        Me.SolrifenButton6.Name = "SolrifenButton6"
        Me.SolrifenButton6.Size = New System.Drawing.Size(32, 24)
        Me.SolrifenButton6.TabIndex = 6
        Me.SolrifenButton6.Text = "-"
        Me.SolrifenButton6.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Empty
        Me.Label14.Location = New System.Drawing.Point(2, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(166, 16)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Aftersales Categories"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.txtJangoAssetsUrl)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.lvwEmailCats)
        Me.Panel4.Controls.Add(Me.txtJangoPassword)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.txtJangoUsername)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.txtJangoClientRef)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Location = New System.Drawing.Point(8, 184)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(488, 224)
        Me.Panel4.TabIndex = 10
        '
        'txtJangoAssetsUrl
        '
        Me.txtJangoAssetsUrl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJangoAssetsUrl.Location = New System.Drawing.Point(88, 32)
        Me.txtJangoAssetsUrl.Name = "txtJangoAssetsUrl"
        Me.txtJangoAssetsUrl.Size = New System.Drawing.Size(384, 20)
        Me.txtJangoAssetsUrl.TabIndex = 7
        Me.txtJangoAssetsUrl.Text = "TextBox1"
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label16.Location = New System.Drawing.Point(16, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 14)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Assets URL"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Location = New System.Drawing.Point(16, 88)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(272, 18)
        Me.Panel7.TabIndex = 10
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(2, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(254, 14)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "MIMETO Category Transaction Codes"
        '
        'lvwEmailCats
        '
        Me.lvwEmailCats.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwEmailCats.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.job, Me.code})
        Me.lvwEmailCats.FullRowSelect = True
        Me.lvwEmailCats.Location = New System.Drawing.Point(16, 88)
        Me.lvwEmailCats.MultiSelect = False
        Me.lvwEmailCats.Name = "lvwEmailCats"
        Me.lvwEmailCats.Size = New System.Drawing.Size(272, 120)
        Me.lvwEmailCats.TabIndex = 9
        Me.lvwEmailCats.UseCompatibleStateImageBehavior = False
        Me.lvwEmailCats.View = System.Windows.Forms.View.Details
        '
        'job
        '
        Me.job.Text = "Method"
        Me.job.Width = 150
        '
        'txtJangoPassword
        '
        Me.txtJangoPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJangoPassword.Location = New System.Drawing.Point(384, 128)
        Me.txtJangoPassword.Name = "txtJangoPassword"
        Me.txtJangoPassword.PasswordChar = "*"c
        Me.txtJangoPassword.Size = New System.Drawing.Size(88, 20)
        Me.txtJangoPassword.TabIndex = 10
        Me.txtJangoPassword.Text = "TextBox1"
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label12.Location = New System.Drawing.Point(328, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 14)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Password"
        '
        'txtJangoUsername
        '
        Me.txtJangoUsername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJangoUsername.Location = New System.Drawing.Point(384, 96)
        Me.txtJangoUsername.Name = "txtJangoUsername"
        Me.txtJangoUsername.Size = New System.Drawing.Size(88, 20)
        Me.txtJangoUsername.TabIndex = 9
        Me.txtJangoUsername.Text = "TextBox1"
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label11.Location = New System.Drawing.Point(328, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 14)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Username"
        '
        'txtJangoClientRef
        '
        Me.txtJangoClientRef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJangoClientRef.Location = New System.Drawing.Point(384, 64)
        Me.txtJangoClientRef.Name = "txtJangoClientRef"
        Me.txtJangoClientRef.Size = New System.Drawing.Size(88, 20)
        Me.txtJangoClientRef.TabIndex = 8
        Me.txtJangoClientRef.Text = "TextBox1"
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label9.Location = New System.Drawing.Point(280, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 14)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Client Ref [Assets]"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Empty
        Me.Label8.Location = New System.Drawing.Point(2, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "JangoMail Settings"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.pnlColThree)
        Me.Panel3.Controls.Add(Me.pnlColTwo)
        Me.Panel3.Controls.Add(Me.pnlColOne)
        Me.Panel3.Controls.Add(Me.lvwCodes)
        Me.Panel3.Controls.Add(Me.SolrifenButton1)
        Me.Panel3.Controls.Add(Me.SolrifenButton2)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(8, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(272, 168)
        Me.Panel3.TabIndex = 9
        '
        'pnlColThree
        '
        Me.pnlColThree.BackColor = System.Drawing.Color.CornflowerBlue
        Me.pnlColThree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColThree.Controls.Add(Me.Label7)
        Me.pnlColThree.Location = New System.Drawing.Point(208, 24)
        Me.pnlColThree.Name = "pnlColThree"
        Me.pnlColThree.Size = New System.Drawing.Size(64, 18)
        Me.pnlColThree.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(2, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 24)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Code"
        '
        'pnlColTwo
        '
        Me.pnlColTwo.BackColor = System.Drawing.Color.CornflowerBlue
        Me.pnlColTwo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColTwo.Controls.Add(Me.Label6)
        Me.pnlColTwo.Location = New System.Drawing.Point(152, 24)
        Me.pnlColTwo.Name = "pnlColTwo"
        Me.pnlColTwo.Size = New System.Drawing.Size(57, 18)
        Me.pnlColTwo.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(2, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 24)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Ordinal"
        '
        'pnlColOne
        '
        Me.pnlColOne.BackColor = System.Drawing.Color.CornflowerBlue
        Me.pnlColOne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColOne.Controls.Add(Me.Label5)
        Me.pnlColOne.Location = New System.Drawing.Point(0, 24)
        Me.pnlColOne.Name = "pnlColOne"
        Me.pnlColOne.Size = New System.Drawing.Size(160, 18)
        Me.pnlColOne.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 14)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Method"
        '
        'lvwCodes
        '
        Me.lvwCodes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwCodes.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvwCodes.FullRowSelect = True
        Me.lvwCodes.Location = New System.Drawing.Point(-2, 24)
        Me.lvwCodes.MultiSelect = False
        Me.lvwCodes.Name = "lvwCodes"
        Me.lvwCodes.Size = New System.Drawing.Size(274, 106)
        Me.lvwCodes.TabIndex = 0
        Me.lvwCodes.UseCompatibleStateImageBehavior = False
        Me.lvwCodes.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Method"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Ordinal"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Code"
        '
        'SolrifenButton1
        '
        Me.SolrifenButton1.BackColor = System.Drawing.Color.MediumBlue
        Me.SolrifenButton1.DefaultButton = False
        Me.SolrifenButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SolrifenButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenButton1.ForeColor = System.Drawing.Color.White
        Me.SolrifenButton1.Location = New System.Drawing.Point(184, 136)
        Me.SolrifenButton1.Name = "SolrifenButton1"
        Me.SolrifenButton1.Size = New System.Drawing.Size(32, 24)
        Me.SolrifenButton1.TabIndex = 3
        Me.SolrifenButton1.Text = "+"
        Me.SolrifenButton1.UseVisualStyleBackColor = False
        '
        'SolrifenButton2
        '
        Me.SolrifenButton2.BackColor = System.Drawing.Color.MediumBlue
        Me.SolrifenButton2.DefaultButton = False
        Me.SolrifenButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SolrifenButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenButton2.ForeColor = System.Drawing.Color.White
        Me.SolrifenButton2.Location = New System.Drawing.Point(224, 136)
        Me.SolrifenButton2.Name = "SolrifenButton2"
        Me.SolrifenButton2.Size = New System.Drawing.Size(32, 24)
        Me.SolrifenButton2.TabIndex = 4
        Me.SolrifenButton2.Text = "-"
        Me.SolrifenButton2.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Empty
        Me.Label4.Location = New System.Drawing.Point(2, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Contact Methods"
        '
        'SolrifenButton3
        '
        Me.SolrifenButton3.BackColor = System.Drawing.Color.MediumBlue
        Me.SolrifenButton3.DefaultButton = False
        Me.SolrifenButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SolrifenButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenButton3.ForeColor = System.Drawing.Color.White
        Me.SolrifenButton3.Location = New System.Drawing.Point(328, 648)
        Me.SolrifenButton3.Name = "SolrifenButton3"
        Me.SolrifenButton3.Size = New System.Drawing.Size(75, 23)
        Me.SolrifenButton3.TabIndex = 12
        Me.SolrifenButton3.Text = "OK"
        Me.SolrifenButton3.UseVisualStyleBackColor = False
        '
        'SolrifenButton4
        '
        Me.SolrifenButton4.BackColor = System.Drawing.Color.MediumBlue
        Me.SolrifenButton4.DefaultButton = False
        Me.SolrifenButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SolrifenButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenButton4.ForeColor = System.Drawing.Color.White
        Me.SolrifenButton4.Location = New System.Drawing.Point(416, 648)
        Me.SolrifenButton4.Name = "SolrifenButton4"
        Me.SolrifenButton4.Size = New System.Drawing.Size(75, 23)
        Me.SolrifenButton4.TabIndex = 11
        Me.SolrifenButton4.Text = "Cancel"
        Me.SolrifenButton4.UseVisualStyleBackColor = False
        '
        'frmMimetoSetup
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(506, 719)
        Me.Controls.Add(Me.SolrifenButton4)
        Me.Controls.Add(Me.SolrifenButton3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmMimetoSetup"
        Me.Text = "Aftersales Contact Management Initial Setup Utility"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.SolrifenButton3, 0)
        Me.Controls.SetChildIndex(Me.SolrifenButton4, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.pnlColThree.ResumeLayout(False)
        Me.pnlColTwo.ResumeLayout(False)
        Me.pnlColOne.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtHost As System.Windows.Forms.TextBox
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lvwCodes As System.Windows.Forms.ListView
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlColOne As System.Windows.Forms.Panel
    Friend WithEvents pnlColTwo As System.Windows.Forms.Panel
    Friend WithEvents pnlColThree As System.Windows.Forms.Panel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents SolrifenButton1 As DorleVo.DmsButton
    Friend WithEvents SolrifenButton2 As DorleVo.DmsButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents txtJangoClientRef As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents lvwJobs As System.Windows.Forms.ListView
    Friend WithEvents SolrifenButton5 As DorleVo.DmsButton
    Friend WithEvents SolrifenButton6 As DorleVo.DmsButton
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents txtJangoUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents txtJangoPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents lvwEmailCats As System.Windows.Forms.ListView
    Friend WithEvents job As System.Windows.Forms.ColumnHeader
    Friend WithEvents code As System.Windows.Forms.ColumnHeader
    Friend WithEvents CODECOL As System.Windows.Forms.ColumnHeader
    Friend WithEvents DESCCOL As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents txtJangoAssetsUrl As System.Windows.Forms.TextBox
    Friend WithEvents SolrifenButton3 As DorleVo.DmsButton
    Friend WithEvents SolrifenButton4 As DorleVo.DmsButton

End Class
