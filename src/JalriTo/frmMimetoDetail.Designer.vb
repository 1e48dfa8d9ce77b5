<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMimetoDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMimetoDetail))
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.lblNextVhc = New DorleVo.DmsLabel()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.lblBlEmail = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.lblBlMob = New DorleVo.DmsLabel()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.lblMobile = New DorleVo.DmsLabel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.lblTel = New DorleVo.DmsLabel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.lblVeh = New DorleVo.DmsLabel()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.lblEmail = New DorleVo.DmsLabel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.lblAdrr = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.lblBookRef = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.dmTblHist = New DorleVo.DmsTable()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.lblNextService = New DorleVo.DmsLabel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.lblNextMot = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblLastInv = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lblApptDate = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblBookDat = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblLastAction = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblDateOn = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblFUType = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblCustomerName = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblVrm = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.lblNextSvc = New DorleVo.DmsLabel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.lblNMot = New DorleVo.DmsLabel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.lblNVHC = New DorleVo.DmsLabel()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.lblWorkTel = New DorleVo.DmsLabel()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.lblRegDate = New DorleVo.DmsLabel()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.lblMileage = New DorleVo.DmsLabel()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.MileageDate = New DorleVo.DmsLabel()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.lblVIN = New DorleVo.DmsLabel()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.lblColour = New DorleVo.DmsLabel()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.Label34 = New DorleVo.DmsLabel()
        Me.btnServiceHist = New DorleVo.DmsButton()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 380)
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
        '
        'Panel19
        '
        Me.Panel19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.lblNextVhc)
        Me.Panel19.Location = New System.Drawing.Point(1120, 104)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(88, 24)
        Me.Panel19.TabIndex = 85
        '
        'lblNextVhc
        '
        Me.lblNextVhc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNextVhc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNextVhc.ImageAlign = Nothing
        Me.lblNextVhc.Location = New System.Drawing.Point(8, 0)
        Me.lblNextVhc.Name = "lblNextVhc"
        Me.lblNextVhc.Size = New System.Drawing.Size(56, 13)
        Me.lblNextVhc.TabIndex = 0
        Me.lblNextVhc.Text = "31/12/2014"
        Me.lblNextVhc.TextAlign = "MiddleLeft"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(1024, 104)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 13)
        Me.Label20.TabIndex = 84
        Me.Label20.Text = "Next VHC Date"
        Me.Label20.TextAlign = "MiddleLeft"
        '
        'Label26
        '
        Me.Label26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Appearance.Options.UseFont = True
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(8, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 13)
        Me.Label26.TabIndex = 83
        Me.Label26.Text = "MIMETO"
        Me.Label26.TextAlign = "MiddleLeft"
        '
        'Label25
        '
        Me.Label25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Appearance.Options.UseFont = True
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(352, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(79, 13)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "Personal Info:"
        Me.Label25.TextAlign = "MiddleLeft"
        '
        'Label24
        '
        Me.Label24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Appearance.Options.UseFont = True
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(8, 248)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(46, 13)
        Me.Label24.TabIndex = 81
        Me.Label24.Text = "Actions:"
        Me.Label24.TextAlign = "MiddleLeft"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.lblBlEmail)
        Me.Panel18.Location = New System.Drawing.Point(72, 216)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(232, 24)
        Me.Panel18.TabIndex = 80
        '
        'lblBlEmail
        '
        Me.lblBlEmail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBlEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBlEmail.ImageAlign = Nothing
        Me.lblBlEmail.Location = New System.Drawing.Point(8, 0)
        Me.lblBlEmail.Name = "lblBlEmail"
        Me.lblBlEmail.Size = New System.Drawing.Size(66, 13)
        Me.lblBlEmail.TabIndex = 0
        Me.lblBlEmail.Text = "07700900123"
        Me.lblBlEmail.TextAlign = "MiddleLeft"
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(32, 216)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 13)
        Me.Label23.TabIndex = 79
        Me.Label23.Text = "Email"
        Me.Label23.TextAlign = "MiddleLeft"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.lblBlMob)
        Me.Panel17.Location = New System.Drawing.Point(72, 184)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(128, 24)
        Me.Panel17.TabIndex = 78
        '
        'lblBlMob
        '
        Me.lblBlMob.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBlMob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBlMob.ImageAlign = Nothing
        Me.lblBlMob.Location = New System.Drawing.Point(8, 0)
        Me.lblBlMob.Name = "lblBlMob"
        Me.lblBlMob.Size = New System.Drawing.Size(66, 13)
        Me.lblBlMob.TabIndex = 0
        Me.lblBlMob.Text = "07700900123"
        Me.lblBlMob.TextAlign = "MiddleLeft"
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(32, 184)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 13)
        Me.Label21.TabIndex = 77
        Me.Label21.Text = "Mobile"
        Me.Label21.TextAlign = "MiddleLeft"
        '
        'Label19
        '
        Me.Label19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Appearance.Options.UseFont = True
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(8, 160)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 13)
        Me.Label19.TabIndex = 76
        Me.Label19.Text = "Black-List Info:"
        Me.Label19.TextAlign = "MiddleLeft"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.lblMobile)
        Me.Panel16.Location = New System.Drawing.Point(392, 176)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(112, 24)
        Me.Panel16.TabIndex = 75
        '
        'lblMobile
        '
        Me.lblMobile.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMobile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMobile.ImageAlign = Nothing
        Me.lblMobile.Location = New System.Drawing.Point(8, 0)
        Me.lblMobile.Name = "lblMobile"
        Me.lblMobile.Size = New System.Drawing.Size(66, 13)
        Me.lblMobile.TabIndex = 0
        Me.lblMobile.Text = "07700900123"
        Me.lblMobile.TextAlign = "MiddleLeft"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.lblTel)
        Me.Panel15.Location = New System.Drawing.Point(392, 144)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(112, 24)
        Me.Panel15.TabIndex = 74
        '
        'lblTel
        '
        Me.lblTel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTel.ImageAlign = Nothing
        Me.lblTel.Location = New System.Drawing.Point(8, 0)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(66, 13)
        Me.lblTel.TabIndex = 0
        Me.lblTel.Text = "01632960123"
        Me.lblTel.TextAlign = "MiddleLeft"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.lblVeh)
        Me.Panel14.Location = New System.Drawing.Point(696, 32)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(304, 48)
        Me.Panel14.TabIndex = 73
        '
        'lblVeh
        '
        Me.lblVeh.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVeh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVeh.ImageAlign = Nothing
        Me.lblVeh.Location = New System.Drawing.Point(8, 0)
        Me.lblVeh.Name = "lblVeh"
        Me.lblVeh.Size = New System.Drawing.Size(245, 13)
        Me.lblVeh.TabIndex = 0
        Me.lblVeh.Text = "Renault Megane Coupe Dynamique Coupe TomTom"
        Me.lblVeh.TextAlign = "MiddleLeft"
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(624, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(57, 13)
        Me.Label18.TabIndex = 72
        Me.Label18.Text = "Make/Model"
        Me.Label18.TextAlign = "MiddleLeft"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.lblEmail)
        Me.Panel13.Location = New System.Drawing.Point(392, 112)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(216, 24)
        Me.Panel13.TabIndex = 71
        '
        'lblEmail
        '
        Me.lblEmail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEmail.ImageAlign = Nothing
        Me.lblEmail.Location = New System.Drawing.Point(8, 0)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(124, 13)
        Me.lblEmail.TabIndex = 0
        Me.lblEmail.Text = "john.smith@mail.example"
        Me.lblEmail.TextAlign = "MiddleLeft"
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(352, 112)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 13)
        Me.Label17.TabIndex = 70
        Me.Label17.Text = "Email"
        Me.Label17.TextAlign = "MiddleLeft"
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(344, 176)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 69
        Me.Label16.Text = "Mobile"
        Me.Label16.TextAlign = "MiddleLeft"
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(360, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 13)
        Me.Label15.TabIndex = 68
        Me.Label15.Text = "Tel"
        Me.Label15.TextAlign = "MiddleLeft"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.lblAdrr)
        Me.Panel12.Location = New System.Drawing.Point(392, 64)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(216, 40)
        Me.Panel12.TabIndex = 67
        '
        'lblAdrr
        '
        Me.lblAdrr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAdrr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAdrr.ImageAlign = Nothing
        Me.lblAdrr.Location = New System.Drawing.Point(8, 0)
        Me.lblAdrr.Name = "lblAdrr"
        Me.lblAdrr.Size = New System.Drawing.Size(190, 13)
        Me.lblAdrr.TabIndex = 0
        Me.lblAdrr.Text = "1 Example Street, Sampletown, AB1 2CD"
        Me.lblAdrr.TextAlign = "MiddleLeft"
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(352, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 13)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "Addr"
        Me.Label14.TextAlign = "MiddleLeft"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.lblBookRef)
        Me.Panel11.Location = New System.Drawing.Point(240, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(88, 24)
        Me.Panel11.TabIndex = 65
        '
        'lblBookRef
        '
        Me.lblBookRef.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBookRef.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBookRef.ImageAlign = Nothing
        Me.lblBookRef.Location = New System.Drawing.Point(8, 0)
        Me.lblBookRef.Name = "lblBookRef"
        Me.lblBookRef.Size = New System.Drawing.Size(56, 13)
        Me.lblBookRef.TabIndex = 0
        Me.lblBookRef.Text = "31/12/2014"
        Me.lblBookRef.TextAlign = "MiddleLeft"
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(208, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 13)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "Ref"
        Me.Label13.TextAlign = "MiddleLeft"
        '
        'dmTblHist
        '
        Me.dmTblHist.AllowManualSort = False
        Me.dmTblHist.AllowMultiSelect = False
        Me.dmTblHist.Backcolor = System.Drawing.Color.Empty
        Me.dmTblHist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmTblHist.Checked = False
        Me.dmTblHist.Cols = 5
        Me.dmTblHist.ColumnAutoSize = True
        Me.dmTblHist.DmsDataControl = Nothing
        Me.dmTblHist.Location = New System.Drawing.Point(8, 272)
        Me.dmTblHist.Name = "dmTblHist"
        Me.dmTblHist.NoRefresh = False
        Me.dmTblHist.Size = New System.Drawing.Size(664, 96)
        Me.dmTblHist.TabIndex = 63
        Me.dmTblHist.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.lblNextService)
        Me.Panel10.Location = New System.Drawing.Point(1120, 72)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(88, 24)
        Me.Panel10.TabIndex = 62
        '
        'lblNextService
        '
        Me.lblNextService.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNextService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNextService.ImageAlign = Nothing
        Me.lblNextService.Location = New System.Drawing.Point(8, 0)
        Me.lblNextService.Name = "lblNextService"
        Me.lblNextService.Size = New System.Drawing.Size(56, 13)
        Me.lblNextService.TabIndex = 0
        Me.lblNextService.Text = "31/12/2014"
        Me.lblNextService.TextAlign = "MiddleLeft"
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.lblNextMot)
        Me.Panel9.Location = New System.Drawing.Point(1120, 40)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(88, 24)
        Me.Panel9.TabIndex = 61
        '
        'lblNextMot
        '
        Me.lblNextMot.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNextMot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNextMot.ImageAlign = Nothing
        Me.lblNextMot.Location = New System.Drawing.Point(8, 0)
        Me.lblNextMot.Name = "lblNextMot"
        Me.lblNextMot.Size = New System.Drawing.Size(56, 13)
        Me.lblNextMot.TabIndex = 0
        Me.lblNextMot.Text = "31/12/2014"
        Me.lblNextMot.TextAlign = "MiddleLeft"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(1024, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 13)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Next Service Date"
        Me.Label12.TextAlign = "MiddleLeft"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(1024, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 13)
        Me.Label11.TabIndex = 59
        Me.Label11.Text = "Next MOT Date"
        Me.Label11.TextAlign = "MiddleLeft"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.lblLastInv)
        Me.Panel8.Location = New System.Drawing.Point(72, 128)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(88, 24)
        Me.Panel8.TabIndex = 58
        '
        'lblLastInv
        '
        Me.lblLastInv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLastInv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblLastInv.ImageAlign = Nothing
        Me.lblLastInv.Location = New System.Drawing.Point(8, 0)
        Me.lblLastInv.Name = "lblLastInv"
        Me.lblLastInv.Size = New System.Drawing.Size(56, 13)
        Me.lblLastInv.TabIndex = 0
        Me.lblLastInv.Text = "31/12/2014"
        Me.lblLastInv.TextAlign = "MiddleLeft"
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(24, 128)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 13)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "Last Inv"
        Me.Label10.TextAlign = "MiddleLeft"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.lblApptDate)
        Me.Panel7.Location = New System.Drawing.Point(240, 96)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(88, 24)
        Me.Panel7.TabIndex = 56
        '
        'lblApptDate
        '
        Me.lblApptDate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblApptDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblApptDate.ImageAlign = Nothing
        Me.lblApptDate.Location = New System.Drawing.Point(8, 0)
        Me.lblApptDate.Name = "lblApptDate"
        Me.lblApptDate.Size = New System.Drawing.Size(56, 13)
        Me.lblApptDate.TabIndex = 0
        Me.lblApptDate.Text = "31/12/2014"
        Me.lblApptDate.TextAlign = "MiddleLeft"
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(168, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "Appointment"
        Me.Label9.TextAlign = "MiddleLeft"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.lblBookDat)
        Me.Panel6.Location = New System.Drawing.Point(240, 64)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(88, 24)
        Me.Panel6.TabIndex = 54
        '
        'lblBookDat
        '
        Me.lblBookDat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBookDat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBookDat.ImageAlign = Nothing
        Me.lblBookDat.Location = New System.Drawing.Point(8, 0)
        Me.lblBookDat.Name = "lblBookDat"
        Me.lblBookDat.Size = New System.Drawing.Size(56, 13)
        Me.lblBookDat.TabIndex = 0
        Me.lblBookDat.Text = "31/12/2014"
        Me.lblBookDat.TextAlign = "MiddleLeft"
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(192, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 53
        Me.Label8.Text = "Booked"
        Me.Label8.TextAlign = "MiddleLeft"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.lblLastAction)
        Me.Panel5.Location = New System.Drawing.Point(72, 96)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(88, 24)
        Me.Panel5.TabIndex = 52
        '
        'lblLastAction
        '
        Me.lblLastAction.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLastAction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblLastAction.ImageAlign = Nothing
        Me.lblLastAction.Location = New System.Drawing.Point(8, 0)
        Me.lblLastAction.Name = "lblLastAction"
        Me.lblLastAction.Size = New System.Drawing.Size(56, 13)
        Me.lblLastAction.TabIndex = 0
        Me.lblLastAction.Text = "31/12/2014"
        Me.lblLastAction.TextAlign = "MiddleLeft"
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Last Action"
        Me.Label7.TextAlign = "MiddleLeft"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.lblDateOn)
        Me.Panel4.Location = New System.Drawing.Point(72, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(88, 24)
        Me.Panel4.TabIndex = 50
        '
        'lblDateOn
        '
        Me.lblDateOn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDateOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDateOn.ImageAlign = Nothing
        Me.lblDateOn.Location = New System.Drawing.Point(8, 0)
        Me.lblDateOn.Name = "lblDateOn"
        Me.lblDateOn.Size = New System.Drawing.Size(56, 13)
        Me.lblDateOn.TabIndex = 0
        Me.lblDateOn.Text = "31/12/2014"
        Me.lblDateOn.TextAlign = "MiddleLeft"
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Identified"
        Me.Label6.TextAlign = "MiddleLeft"
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(40, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 13)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Job"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblFUType)
        Me.Panel3.Location = New System.Drawing.Point(72, 64)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(88, 24)
        Me.Panel3.TabIndex = 47
        '
        'lblFUType
        '
        Me.lblFUType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFUType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFUType.ImageAlign = Nothing
        Me.lblFUType.Location = New System.Drawing.Point(8, 0)
        Me.lblFUType.Name = "lblFUType"
        Me.lblFUType.Size = New System.Drawing.Size(35, 13)
        Me.lblFUType.TabIndex = 0
        Me.lblFUType.Text = "Service"
        Me.lblFUType.TextAlign = "MiddleLeft"
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(896, 344)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(96, 24)
        Me.DmsButton1.TabIndex = 86
        Me.DmsButton1.Text = "Close"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(352, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblCustomerName)
        Me.Panel1.Location = New System.Drawing.Point(392, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(216, 24)
        Me.Panel1.TabIndex = 88
        '
        'lblCustomerName
        '
        Me.lblCustomerName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCustomerName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustomerName.ImageAlign = Nothing
        Me.lblCustomerName.Location = New System.Drawing.Point(8, 0)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Size = New System.Drawing.Size(85, 13)
        Me.lblCustomerName.TabIndex = 0
        Me.lblCustomerName.Text = "Mr John Smith"
        Me.lblCustomerName.TextAlign = "MiddleLeft"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(656, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "VRM"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lblVrm)
        Me.Panel2.Location = New System.Drawing.Point(696, 96)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(80, 24)
        Me.Panel2.TabIndex = 90
        '
        'lblVrm
        '
        Me.lblVrm.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVrm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVrm.ImageAlign = Nothing
        Me.lblVrm.Location = New System.Drawing.Point(8, 0)
        Me.lblVrm.Name = "lblVrm"
        Me.lblVrm.Size = New System.Drawing.Size(43, 13)
        Me.lblVrm.TabIndex = 0
        Me.lblVrm.Text = "AB12CDE"
        Me.lblVrm.TextAlign = "MiddleLeft"
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(768, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 91
        Me.Label4.Text = "Next MOT"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(760, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "Next Service"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.White
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.lblNextSvc)
        Me.Panel20.Location = New System.Drawing.Point(832, 200)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(88, 24)
        Me.Panel20.TabIndex = 93
        '
        'lblNextSvc
        '
        Me.lblNextSvc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNextSvc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNextSvc.ImageAlign = Nothing
        Me.lblNextSvc.Location = New System.Drawing.Point(8, 0)
        Me.lblNextSvc.Name = "lblNextSvc"
        Me.lblNextSvc.Size = New System.Drawing.Size(56, 13)
        Me.lblNextSvc.TabIndex = 0
        Me.lblNextSvc.Text = "31/12/2014"
        Me.lblNextSvc.TextAlign = "MiddleLeft"
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.White
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.lblNMot)
        Me.Panel21.Location = New System.Drawing.Point(832, 232)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(88, 24)
        Me.Panel21.TabIndex = 94
        '
        'lblNMot
        '
        Me.lblNMot.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNMot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNMot.ImageAlign = Nothing
        Me.lblNMot.Location = New System.Drawing.Point(8, 0)
        Me.lblNMot.Name = "lblNMot"
        Me.lblNMot.Size = New System.Drawing.Size(56, 13)
        Me.lblNMot.TabIndex = 0
        Me.lblNMot.Text = "31/12/2014"
        Me.lblNMot.TextAlign = "MiddleLeft"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.White
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.lblNVHC)
        Me.Panel22.Location = New System.Drawing.Point(832, 264)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(88, 24)
        Me.Panel22.TabIndex = 95
        '
        'lblNVHC
        '
        Me.lblNVHC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNVHC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNVHC.ImageAlign = Nothing
        Me.lblNVHC.Location = New System.Drawing.Point(8, 0)
        Me.lblNVHC.Name = "lblNVHC"
        Me.lblNVHC.Size = New System.Drawing.Size(56, 13)
        Me.lblNVHC.TabIndex = 0
        Me.lblNVHC.Text = "31/12/2014"
        Me.lblNVHC.TextAlign = "MiddleLeft"
        '
        'Label29
        '
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(768, 264)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(46, 13)
        Me.Label29.TabIndex = 96
        Me.Label29.Text = "Next VHC"
        Me.Label29.TextAlign = "MiddleLeft"
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(344, 208)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 13)
        Me.Label22.TabIndex = 97
        Me.Label22.Text = "Work"
        Me.Label22.TextAlign = "MiddleLeft"
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.White
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.lblWorkTel)
        Me.Panel23.Location = New System.Drawing.Point(392, 208)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(112, 24)
        Me.Panel23.TabIndex = 98
        '
        'lblWorkTel
        '
        Me.lblWorkTel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWorkTel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWorkTel.ImageAlign = Nothing
        Me.lblWorkTel.Location = New System.Drawing.Point(8, 0)
        Me.lblWorkTel.Name = "lblWorkTel"
        Me.lblWorkTel.Size = New System.Drawing.Size(66, 13)
        Me.lblWorkTel.TabIndex = 0
        Me.lblWorkTel.Text = "07700900123"
        Me.lblWorkTel.TextAlign = "MiddleLeft"
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(632, 128)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 13)
        Me.Label27.TabIndex = 99
        Me.Label27.Text = "Reg Date"
        Me.Label27.TextAlign = "MiddleLeft"
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.White
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.lblRegDate)
        Me.Panel24.Location = New System.Drawing.Point(696, 128)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(80, 24)
        Me.Panel24.TabIndex = 100
        '
        'lblRegDate
        '
        Me.lblRegDate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRegDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRegDate.ImageAlign = Nothing
        Me.lblRegDate.Location = New System.Drawing.Point(8, 0)
        Me.lblRegDate.Name = "lblRegDate"
        Me.lblRegDate.Size = New System.Drawing.Size(56, 13)
        Me.lblRegDate.TabIndex = 0
        Me.lblRegDate.Text = "01/31/2012"
        Me.lblRegDate.TextAlign = "MiddleLeft"
        '
        'Label28
        '
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(784, 160)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 13)
        Me.Label28.TabIndex = 101
        Me.Label28.Text = "Mileage"
        Me.Label28.TextAlign = "MiddleLeft"
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.White
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.lblMileage)
        Me.Panel25.Location = New System.Drawing.Point(832, 160)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(168, 24)
        Me.Panel25.TabIndex = 102
        '
        'lblMileage
        '
        Me.lblMileage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMileage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMileage.ImageAlign = Nothing
        Me.lblMileage.Location = New System.Drawing.Point(8, 0)
        Me.lblMileage.Name = "lblMileage"
        Me.lblMileage.Size = New System.Drawing.Size(66, 13)
        Me.lblMileage.TabIndex = 0
        Me.lblMileage.Text = "07700900123"
        Me.lblMileage.TextAlign = "MiddleLeft"
        '
        'Label30
        '
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(616, 160)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(62, 13)
        Me.Label30.TabIndex = 103
        Me.Label30.Text = "Mileage Date"
        Me.Label30.TextAlign = "MiddleLeft"
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.White
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.MileageDate)
        Me.Panel26.Location = New System.Drawing.Point(696, 160)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(80, 24)
        Me.Panel26.TabIndex = 104
        '
        'MileageDate
        '
        Me.MileageDate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MileageDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MileageDate.ImageAlign = Nothing
        Me.MileageDate.Location = New System.Drawing.Point(8, 0)
        Me.MileageDate.Name = "MileageDate"
        Me.MileageDate.Size = New System.Drawing.Size(56, 13)
        Me.MileageDate.TabIndex = 0
        Me.MileageDate.Text = "01/01/0001"
        Me.MileageDate.TextAlign = "MiddleLeft"
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(800, 96)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 13)
        Me.Label31.TabIndex = 105
        Me.Label31.Text = "VIN"
        Me.Label31.TextAlign = "MiddleLeft"
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.White
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.lblVIN)
        Me.Panel27.Location = New System.Drawing.Point(832, 96)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(168, 24)
        Me.Panel27.TabIndex = 106
        '
        'lblVIN
        '
        Me.lblVIN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVIN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVIN.ImageAlign = Nothing
        Me.lblVIN.Location = New System.Drawing.Point(8, 0)
        Me.lblVIN.Name = "lblVIN"
        Me.lblVIN.Size = New System.Drawing.Size(66, 13)
        Me.lblVIN.TabIndex = 0
        Me.lblVIN.Text = "07700900123"
        Me.lblVIN.TextAlign = "MiddleLeft"
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(784, 128)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(31, 13)
        Me.Label32.TabIndex = 107
        Me.Label32.Text = "Colour"
        Me.Label32.TextAlign = "MiddleLeft"
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.White
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.lblColour)
        Me.Panel28.Location = New System.Drawing.Point(832, 128)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(168, 24)
        Me.Panel28.TabIndex = 108
        '
        'lblColour
        '
        Me.lblColour.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblColour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblColour.ImageAlign = Nothing
        Me.lblColour.Location = New System.Drawing.Point(8, 0)
        Me.lblColour.Name = "lblColour"
        Me.lblColour.Size = New System.Drawing.Size(66, 13)
        Me.lblColour.TabIndex = 0
        Me.lblColour.Text = "07700900123"
        Me.lblColour.TextAlign = "MiddleLeft"
        '
        'Label33
        '
        Me.Label33.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Appearance.Options.UseFont = True
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(184, 8)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(46, 13)
        Me.Label33.TabIndex = 109
        Me.Label33.Text = "Booking"
        Me.Label33.TextAlign = "MiddleLeft"
        '
        'Label34
        '
        Me.Label34.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Appearance.Options.UseFont = True
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(624, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(46, 13)
        Me.Label34.TabIndex = 110
        Me.Label34.Text = "Vehicle:"
        Me.Label34.TextAlign = "MiddleLeft"
        '
        'btnServiceHist
        '
        Me.btnServiceHist.DefaultButton = False
        Me.btnServiceHist.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnServiceHist.Location = New System.Drawing.Point(896, 312)
        Me.btnServiceHist.Name = "btnServiceHist"
        Me.btnServiceHist.Size = New System.Drawing.Size(96, 24)
        Me.btnServiceHist.TabIndex = 111
        Me.btnServiceHist.Text = "Service History"
        Me.btnServiceHist.UseVisualStyleBackColor = False
        '
        'frmMimetoDetail
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 386)
        Me.Controls.Add(Me.btnServiceHist)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.dmTblHist)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMimetoDetail"
        Me.Text = "Individual MIMETO Item Details"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Panel3, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Panel4, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Panel5, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Panel6, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Panel7, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Panel8, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.Panel9, 0)
        Me.Controls.SetChildIndex(Me.Panel10, 0)
        Me.Controls.SetChildIndex(Me.dmTblHist, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.Panel11, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.Panel12, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.Label17, 0)
        Me.Controls.SetChildIndex(Me.Panel13, 0)
        Me.Controls.SetChildIndex(Me.Label18, 0)
        Me.Controls.SetChildIndex(Me.Panel14, 0)
        Me.Controls.SetChildIndex(Me.Panel15, 0)
        Me.Controls.SetChildIndex(Me.Panel16, 0)
        Me.Controls.SetChildIndex(Me.Label19, 0)
        Me.Controls.SetChildIndex(Me.Label21, 0)
        Me.Controls.SetChildIndex(Me.Panel17, 0)
        Me.Controls.SetChildIndex(Me.Label23, 0)
        Me.Controls.SetChildIndex(Me.Panel18, 0)
        Me.Controls.SetChildIndex(Me.Label24, 0)
        Me.Controls.SetChildIndex(Me.Label25, 0)
        Me.Controls.SetChildIndex(Me.Label26, 0)
        Me.Controls.SetChildIndex(Me.Label20, 0)
        Me.Controls.SetChildIndex(Me.Panel19, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Panel20, 0)
        Me.Controls.SetChildIndex(Me.Panel21, 0)
        Me.Controls.SetChildIndex(Me.Panel22, 0)
        Me.Controls.SetChildIndex(Me.Label29, 0)
        Me.Controls.SetChildIndex(Me.Label22, 0)
        Me.Controls.SetChildIndex(Me.Panel23, 0)
        Me.Controls.SetChildIndex(Me.Label27, 0)
        Me.Controls.SetChildIndex(Me.Panel24, 0)
        Me.Controls.SetChildIndex(Me.Label28, 0)
        Me.Controls.SetChildIndex(Me.Panel25, 0)
        Me.Controls.SetChildIndex(Me.Label30, 0)
        Me.Controls.SetChildIndex(Me.Panel26, 0)
        Me.Controls.SetChildIndex(Me.Label31, 0)
        Me.Controls.SetChildIndex(Me.Panel27, 0)
        Me.Controls.SetChildIndex(Me.Label32, 0)
        Me.Controls.SetChildIndex(Me.Panel28, 0)
        Me.Controls.SetChildIndex(Me.Label33, 0)
        Me.Controls.SetChildIndex(Me.Label34, 0)
        Me.Controls.SetChildIndex(Me.btnServiceHist, 0)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents lblNextVhc As DorleVo.DmsLabel
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents lblBlEmail As DorleVo.DmsLabel
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents lblBlMob As DorleVo.DmsLabel
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents lblMobile As DorleVo.DmsLabel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents lblTel As DorleVo.DmsLabel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents lblVeh As DorleVo.DmsLabel
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents lblEmail As DorleVo.DmsLabel
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents lblAdrr As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents lblBookRef As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents dmTblHist As DorleVo.DmsTable
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents lblNextService As DorleVo.DmsLabel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents lblNextMot As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lblLastInv As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lblApptDate As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblBookDat As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblLastAction As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblDateOn As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblFUType As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblCustomerName As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblVrm As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents lblNextSvc As DorleVo.DmsLabel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents lblNMot As DorleVo.DmsLabel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents lblNVHC As DorleVo.DmsLabel
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents lblWorkTel As DorleVo.DmsLabel
    Friend WithEvents Label27 As DorleVo.DmsLabel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents lblRegDate As DorleVo.DmsLabel
    Friend WithEvents Label28 As DorleVo.DmsLabel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents lblMileage As DorleVo.DmsLabel
    Friend WithEvents Label30 As DorleVo.DmsLabel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents MileageDate As DorleVo.DmsLabel
    Friend WithEvents Label31 As DorleVo.DmsLabel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents lblVIN As DorleVo.DmsLabel
    Friend WithEvents Label32 As DorleVo.DmsLabel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents lblColour As DorleVo.DmsLabel
    Friend WithEvents Label33 As DorleVo.DmsLabel
    Friend WithEvents Label34 As DorleVo.DmsLabel
    Friend WithEvents btnServiceHist As DorleVo.DmsButton
End Class
