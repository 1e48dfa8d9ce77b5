<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerMerge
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

    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents gb1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlMergeDets As System.Windows.Forms.Panel
    Friend WithEvents txtMergeCust As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlMergeVeh As System.Windows.Forms.Panel
    Friend WithEvents lvwMergedCust As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents dmsBtnSwitch As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblName As DorleVo.DmsLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblEmail As DorleVo.DmsLabel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblFax As DorleVo.DmsLabel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lblTel As DorleVo.DmsLabel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents lblMobile As DorleVo.DmsLabel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents lblWork As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents lblInf As DorleVo.DmsLabel
    Friend WithEvents chkTel As System.Windows.Forms.CheckBox
    Friend WithEvents chkFax As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmail As System.Windows.Forms.CheckBox
    Friend WithEvents chkName As System.Windows.Forms.CheckBox
    Friend WithEvents chkAdd As System.Windows.Forms.CheckBox
    Friend WithEvents chkMob As System.Windows.Forms.CheckBox
    Friend WithEvents lbmob As DorleVo.DmsLabel
    Friend WithEvents chkWork As System.Windows.Forms.CheckBox
    Friend WithEvents lbWrk As DorleVo.DmsLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerMerge))
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.lblInf = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkWork = New System.Windows.Forms.CheckBox()
        Me.chkMob = New System.Windows.Forms.CheckBox()
        Me.chkTel = New System.Windows.Forms.CheckBox()
        Me.chkFax = New System.Windows.Forms.CheckBox()
        Me.chkEmail = New System.Windows.Forms.CheckBox()
        Me.chkName = New System.Windows.Forms.CheckBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.lblWork = New DorleVo.DmsLabel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.lblMobile = New DorleVo.DmsLabel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblTel = New DorleVo.DmsLabel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblFax = New DorleVo.DmsLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblEmail = New DorleVo.DmsLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblName = New DorleVo.DmsLabel()
        Me.lbWrk = New DorleVo.DmsLabel()
        Me.lbmob = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlMergeVeh = New System.Windows.Forms.Panel()
        Me.lvwMergedCust = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.gb1 = New System.Windows.Forms.GroupBox()
        Me.chkAdd = New System.Windows.Forms.CheckBox()
        Me.pnlMergeDets = New System.Windows.Forms.Panel()
        Me.txtMergeCust = New System.Windows.Forms.TextBox()
        Me.dmsBtnSwitch = New DorleVo.DmsButton()
        Me.pnlTop.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlMergeVeh.SuspendLayout()
        Me.gb1.SuspendLayout()
        Me.pnlMergeDets.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 424)
        Me.StatusBar1.Size = New System.Drawing.Size(824, 24)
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
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.lblInf)
        Me.pnlTop.Controls.Add(Me.Label7)
        Me.pnlTop.Controls.Add(Me.DmsButton2)
        Me.pnlTop.Controls.Add(Me.DmsButton1)
        Me.pnlTop.Controls.Add(Me.GroupBox2)
        Me.pnlTop.Controls.Add(Me.GroupBox1)
        Me.pnlTop.Controls.Add(Me.gb1)
        Me.pnlTop.Controls.Add(Me.dmsBtnSwitch)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(640, 416)
        Me.pnlTop.TabIndex = 0
        '
        'lblInf
        '
        Me.lblInf.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInf.Appearance.Options.UseFont = True
        Me.lblInf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInf.ImageAlign = Nothing
        Me.lblInf.Location = New System.Drawing.Point(328, 304)
        Me.lblInf.Name = "lblInf"
        Me.lblInf.Size = New System.Drawing.Size(258, 13)
        Me.lblInf.TabIndex = 16
        Me.lblInf.Text = "Customer 9999 Me Customer will be archived."
        Me.lblInf.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(328, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(596, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Please use the checkboxes to carry forward the data value into the current record (all vehicles will be automatically carried)."
        Me.Label7.TextAlign = Nothing
        '
        'DmsButton2
        '
        Me.DmsButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(544, 376)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(88, 24)
        Me.DmsButton2.TabIndex = 14
        Me.DmsButton2.Text = "Confirm Merge"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(544, 344)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(88, 24)
        Me.DmsButton1.TabIndex = 13
        Me.DmsButton1.Text = "Cancel Merge"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkWork)
        Me.GroupBox2.Controls.Add(Me.chkMob)
        Me.GroupBox2.Controls.Add(Me.chkTel)
        Me.GroupBox2.Controls.Add(Me.chkFax)
        Me.GroupBox2.Controls.Add(Me.chkEmail)
        Me.GroupBox2.Controls.Add(Me.chkName)
        Me.GroupBox2.Controls.Add(Me.Panel11)
        Me.GroupBox2.Controls.Add(Me.Panel9)
        Me.GroupBox2.Controls.Add(Me.Panel7)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.lbWrk)
        Me.GroupBox2.Controls.Add(Me.lbmob)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(328, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(296, 232)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Other Details"
        '
        'chkWork
        '
        Me.chkWork.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkWork.Location = New System.Drawing.Point(8, 184)
        Me.chkWork.Name = "chkWork"
        Me.chkWork.Size = New System.Drawing.Size(20, 16)
        Me.chkWork.TabIndex = 17
        '
        'chkMob
        '
        Me.chkMob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkMob.Location = New System.Drawing.Point(8, 152)
        Me.chkMob.Name = "chkMob"
        Me.chkMob.Size = New System.Drawing.Size(20, 16)
        Me.chkMob.TabIndex = 16
        '
        'chkTel
        '
        Me.chkTel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkTel.Location = New System.Drawing.Point(8, 120)
        Me.chkTel.Name = "chkTel"
        Me.chkTel.Size = New System.Drawing.Size(20, 16)
        Me.chkTel.TabIndex = 15
        '
        'chkFax
        '
        Me.chkFax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkFax.Location = New System.Drawing.Point(8, 84)
        Me.chkFax.Name = "chkFax"
        Me.chkFax.Size = New System.Drawing.Size(20, 24)
        Me.chkFax.TabIndex = 14
        '
        'chkEmail
        '
        Me.chkEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEmail.Location = New System.Drawing.Point(8, 56)
        Me.chkEmail.Name = "chkEmail"
        Me.chkEmail.Size = New System.Drawing.Size(20, 16)
        Me.chkEmail.TabIndex = 13
        '
        'chkName
        '
        Me.chkName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkName.Location = New System.Drawing.Point(8, 24)
        Me.chkName.Name = "chkName"
        Me.chkName.Size = New System.Drawing.Size(20, 16)
        Me.chkName.TabIndex = 12
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.DarkBlue
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Location = New System.Drawing.Point(88, 184)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(200, 24)
        Me.Panel11.TabIndex = 11
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.lblWork)
        Me.Panel12.Location = New System.Drawing.Point(1, 1)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(198, 22)
        Me.Panel12.TabIndex = 0
        '
        'lblWork
        '
        Me.lblWork.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWork.ImageAlign = Nothing
        Me.lblWork.Location = New System.Drawing.Point(2, 2)
        Me.lblWork.Name = "lblWork"
        Me.lblWork.Size = New System.Drawing.Size(31, 13)
        Me.lblWork.TabIndex = 0
        Me.lblWork.Text = "Label7"
        Me.lblWork.TextAlign = "MiddleLeft"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.DarkBlue
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Location = New System.Drawing.Point(88, 152)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(200, 24)
        Me.Panel9.TabIndex = 10
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me.lblMobile)
        Me.Panel10.Location = New System.Drawing.Point(1, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(198, 22)
        Me.Panel10.TabIndex = 0
        '
        'lblMobile
        '
        Me.lblMobile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMobile.ImageAlign = Nothing
        Me.lblMobile.Location = New System.Drawing.Point(2, 2)
        Me.lblMobile.Name = "lblMobile"
        Me.lblMobile.Size = New System.Drawing.Size(31, 13)
        Me.lblMobile.TabIndex = 0
        Me.lblMobile.Text = "Label7"
        Me.lblMobile.TextAlign = "MiddleLeft"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.DarkBlue
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Location = New System.Drawing.Point(88, 120)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(200, 24)
        Me.Panel7.TabIndex = 9
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.lblTel)
        Me.Panel8.Location = New System.Drawing.Point(1, 1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(198, 22)
        Me.Panel8.TabIndex = 0
        '
        'lblTel
        '
        Me.lblTel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTel.ImageAlign = Nothing
        Me.lblTel.Location = New System.Drawing.Point(2, 2)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(31, 13)
        Me.lblTel.TabIndex = 0
        Me.lblTel.Text = "Label7"
        Me.lblTel.TextAlign = "MiddleLeft"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkBlue
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Location = New System.Drawing.Point(88, 88)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(200, 24)
        Me.Panel5.TabIndex = 8
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.lblFax)
        Me.Panel6.Location = New System.Drawing.Point(1, 1)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(198, 22)
        Me.Panel6.TabIndex = 0
        '
        'lblFax
        '
        Me.lblFax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFax.ImageAlign = Nothing
        Me.lblFax.Location = New System.Drawing.Point(2, 2)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(31, 13)
        Me.lblFax.TabIndex = 0
        Me.lblFax.Text = "Label7"
        Me.lblFax.TextAlign = "MiddleLeft"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkBlue
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Location = New System.Drawing.Point(88, 56)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 24)
        Me.Panel3.TabIndex = 7
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.lblEmail)
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(198, 22)
        Me.Panel4.TabIndex = 0
        '
        'lblEmail
        '
        Me.lblEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEmail.ImageAlign = Nothing
        Me.lblEmail.Location = New System.Drawing.Point(2, 2)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(31, 13)
        Me.lblEmail.TabIndex = 0
        Me.lblEmail.Text = "Label7"
        Me.lblEmail.TextAlign = "MiddleLeft"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkBlue
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(88, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 24)
        Me.Panel1.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.lblName)
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(198, 22)
        Me.Panel2.TabIndex = 0
        '
        'lblName
        '
        Me.lblName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblName.ImageAlign = Nothing
        Me.lblName.Location = New System.Drawing.Point(2, 2)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(31, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Label7"
        Me.lblName.TextAlign = "MiddleLeft"
        '
        'lbWrk
        '
        Me.lbWrk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbWrk.ImageAlign = Nothing
        Me.lbWrk.Location = New System.Drawing.Point(8, 184)
        Me.lbWrk.Name = "lbWrk"
        Me.lbWrk.Size = New System.Drawing.Size(25, 13)
        Me.lbWrk.TabIndex = 5
        Me.lbWrk.Text = "Work"
        Me.lbWrk.TextAlign = "MiddleRight"
        '
        'lbmob
        '
        Me.lbmob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbmob.ImageAlign = Nothing
        Me.lbmob.Location = New System.Drawing.Point(8, 152)
        Me.lbmob.Name = "lbmob"
        Me.lbmob.Size = New System.Drawing.Size(30, 13)
        Me.lbmob.TabIndex = 4
        Me.lbmob.Text = "Mobile"
        Me.lbmob.TextAlign = "MiddleRight"
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Email"
        Me.Label4.TextAlign = "MiddleRight"
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Fax"
        Me.Label3.TextAlign = "MiddleRight"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Tel"
        Me.Label2.TextAlign = "MiddleRight"
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = "MiddleRight"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlMergeVeh)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 200)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 200)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vehicle Details"
        '
        'pnlMergeVeh
        '
        Me.pnlMergeVeh.BackColor = System.Drawing.Color.White
        Me.pnlMergeVeh.Controls.Add(Me.lvwMergedCust)
        Me.pnlMergeVeh.Location = New System.Drawing.Point(16, 24)
        Me.pnlMergeVeh.Name = "pnlMergeVeh"
        Me.pnlMergeVeh.Size = New System.Drawing.Size(272, 160)
        Me.pnlMergeVeh.TabIndex = 6
        '
        'lvwMergedCust
        '
        Me.lvwMergedCust.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvwMergedCust.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lvwMergedCust.FullRowSelect = True
        Me.lvwMergedCust.Location = New System.Drawing.Point(8, 8)
        Me.lvwMergedCust.MultiSelect = False
        Me.lvwMergedCust.Name = "lvwMergedCust"
        Me.lvwMergedCust.Size = New System.Drawing.Size(256, 144)
        Me.lvwMergedCust.TabIndex = 0
        Me.lvwMergedCust.UseCompatibleStateImageBehavior = False
        Me.lvwMergedCust.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Reg No"
        Me.ColumnHeader5.Width = 65
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Make & Model"
        Me.ColumnHeader6.Width = 190
        '
        'gb1
        '
        Me.gb1.Controls.Add(Me.chkAdd)
        Me.gb1.Controls.Add(Me.pnlMergeDets)
        Me.gb1.Location = New System.Drawing.Point(8, 8)
        Me.gb1.Name = "gb1"
        Me.gb1.Size = New System.Drawing.Size(304, 192)
        Me.gb1.TabIndex = 10
        Me.gb1.TabStop = False
        Me.gb1.Text = "Address Details"
        '
        'chkAdd
        '
        Me.chkAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAdd.Location = New System.Drawing.Point(16, 168)
        Me.chkAdd.Name = "chkAdd"
        Me.chkAdd.Size = New System.Drawing.Size(272, 16)
        Me.chkAdd.TabIndex = 6
        '
        'pnlMergeDets
        '
        Me.pnlMergeDets.BackColor = System.Drawing.Color.White
        Me.pnlMergeDets.Controls.Add(Me.txtMergeCust)
        Me.pnlMergeDets.Location = New System.Drawing.Point(16, 24)
        Me.pnlMergeDets.Name = "pnlMergeDets"
        Me.pnlMergeDets.Size = New System.Drawing.Size(272, 136)
        Me.pnlMergeDets.TabIndex = 5
        '
        'txtMergeCust
        '
        Me.txtMergeCust.BackColor = System.Drawing.Color.White
        Me.txtMergeCust.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMergeCust.Location = New System.Drawing.Point(8, 8)
        Me.txtMergeCust.Multiline = True
        Me.txtMergeCust.Name = "txtMergeCust"
        Me.txtMergeCust.ReadOnly = True
        Me.txtMergeCust.Size = New System.Drawing.Size(256, 120)
        Me.txtMergeCust.TabIndex = 0
        '
        'dmsBtnSwitch
        '
        Me.dmsBtnSwitch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnSwitch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnSwitch.Appearance.Options.UseFont = True
        Me.dmsBtnSwitch.DefaultButton = False
        Me.dmsBtnSwitch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnSwitch.Location = New System.Drawing.Point(544, 344)
        Me.dmsBtnSwitch.Name = "dmsBtnSwitch"
        Me.dmsBtnSwitch.Size = New System.Drawing.Size(88, 24)
        Me.dmsBtnSwitch.TabIndex = 1
        Me.dmsBtnSwitch.Text = "Switch Record"
        Me.dmsBtnSwitch.UseVisualStyleBackColor = False
        Me.dmsBtnSwitch.Visible = False
        '
        'frmCustomerMerge
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(640, 450)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCustomerMerge"
        Me.Text = "Join Customer Records"
        Me.Controls.SetChildIndex(Me.pnlTop, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlMergeVeh.ResumeLayout(False)
        Me.gb1.ResumeLayout(False)
        Me.pnlMergeDets.ResumeLayout(False)
        Me.pnlMergeDets.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
