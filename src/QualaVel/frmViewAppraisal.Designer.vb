<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewAppraisal
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewAppraisal))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtStaff = New System.Windows.Forms.TextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtHomeTel = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.txtMobile = New System.Windows.Forms.TextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.lblAppraisal = New DorleVo.DmsLabel()
        Me.lblCustomer = New DorleVo.DmsLabel()
        Me.lblVehicle = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txtDateReg = New System.Windows.Forms.TextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.txtowners = New System.Windows.Forms.TextBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.txtMileage = New System.Windows.Forms.TextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.txtVin = New System.Windows.Forms.TextBox()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.txtType = New System.Windows.Forms.TextBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.txtTrim = New System.Windows.Forms.TextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.txtColour = New System.Windows.Forms.TextBox()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.tblVehChecks = New DorleVo.DmsTable()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.tblFeatures = New DorleVo.DmsTable()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.tblService = New DorleVo.DmsTable()
        Me.tblDates = New DorleVo.DmsTable()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.txtComments = New System.Windows.Forms.TextBox()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.txtStatus = New System.Windows.Forms.TextBox()
        Me.btnVisual = New DorleVo.DmsButton()
        Me.tblTyres = New DorleVo.DmsTable()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.txtTyreComments = New System.Windows.Forms.TextBox()
        Me.tblCheckList = New DorleVo.DmsTable()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.tblValuation = New DorleVo.DmsTable()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 706)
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Date"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtDate)
        Me.Panel1.Location = New System.Drawing.Point(64, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(80, 24)
        Me.Panel1.TabIndex = 2
        '
        'txtDate
        '
        Me.txtDate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDate.Location = New System.Drawing.Point(4, 4)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(68, 13)
        Me.txtDate.TabIndex = 0
        Me.txtDate.Text = "TextBox1"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(152, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "By"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtStaff)
        Me.Panel2.Location = New System.Drawing.Point(176, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(304, 24)
        Me.Panel2.TabIndex = 4
        '
        'txtStaff
        '
        Me.txtStaff.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStaff.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtStaff.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStaff.Location = New System.Drawing.Point(4, 4)
        Me.txtStaff.Name = "txtStaff"
        Me.txtStaff.Size = New System.Drawing.Size(292, 13)
        Me.txtStaff.TabIndex = 0
        Me.txtStaff.Text = "TextBox1"
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Email"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.txtEmail)
        Me.Panel5.Location = New System.Drawing.Point(64, 104)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(416, 24)
        Me.Panel5.TabIndex = 10
        '
        'txtEmail
        '
        Me.txtEmail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmail.Location = New System.Drawing.Point(4, 4)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(404, 13)
        Me.txtEmail.TabIndex = 0
        Me.txtEmail.Text = "txtEmail"
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(488, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Home Tel"
        Me.Label6.TextAlign = "MiddleLeft"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.txtHomeTel)
        Me.Panel6.Location = New System.Drawing.Point(544, 104)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(144, 24)
        Me.Panel6.TabIndex = 12
        '
        'txtHomeTel
        '
        Me.txtHomeTel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHomeTel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtHomeTel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHomeTel.Location = New System.Drawing.Point(4, 4)
        Me.txtHomeTel.Name = "txtHomeTel"
        Me.txtHomeTel.Size = New System.Drawing.Size(132, 13)
        Me.txtHomeTel.TabIndex = 0
        Me.txtHomeTel.Text = "txtHomeTel"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.txtMobile)
        Me.Panel7.Location = New System.Drawing.Point(736, 104)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(144, 24)
        Me.Panel7.TabIndex = 13
        '
        'txtMobile
        '
        Me.txtMobile.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMobile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtMobile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMobile.Location = New System.Drawing.Point(4, 4)
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.Size = New System.Drawing.Size(132, 13)
        Me.txtMobile.TabIndex = 0
        Me.txtMobile.Text = "txtMobile"
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(696, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Mobile"
        Me.Label7.TextAlign = "MiddleLeft"
        '
        'lblAppraisal
        '
        Me.lblAppraisal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppraisal.Appearance.Options.UseFont = True
        Me.lblAppraisal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAppraisal.ImageAlign = Nothing
        Me.lblAppraisal.Location = New System.Drawing.Point(8, 8)
        Me.lblAppraisal.Name = "lblAppraisal"
        Me.lblAppraisal.Size = New System.Drawing.Size(123, 16)
        Me.lblAppraisal.TabIndex = 15
        Me.lblAppraisal.Text = "Vehicle Appraisal"
        Me.lblAppraisal.TextAlign = "MiddleLeft"
        '
        'lblCustomer
        '
        Me.lblCustomer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer.Appearance.Options.UseFont = True
        Me.lblCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustomer.ImageAlign = Nothing
        Me.lblCustomer.Location = New System.Drawing.Point(8, 72)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(65, 16)
        Me.lblCustomer.TabIndex = 16
        Me.lblCustomer.Text = "Customer"
        Me.lblCustomer.TextAlign = "MiddleLeft"
        '
        'lblVehicle
        '
        Me.lblVehicle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVehicle.Appearance.Options.UseFont = True
        Me.lblVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVehicle.ImageAlign = Nothing
        Me.lblVehicle.Location = New System.Drawing.Point(8, 144)
        Me.lblVehicle.Name = "lblVehicle"
        Me.lblVehicle.Size = New System.Drawing.Size(52, 16)
        Me.lblVehicle.TabIndex = 17
        Me.lblVehicle.Text = "Vehicle"
        Me.lblVehicle.TextAlign = "MiddleLeft"
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(8, 176)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Reg Date"
        Me.Label13.TextAlign = "MiddleLeft"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.txtDateReg)
        Me.Panel10.Location = New System.Drawing.Point(64, 176)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(80, 24)
        Me.Panel10.TabIndex = 23
        '
        'txtDateReg
        '
        Me.txtDateReg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateReg.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDateReg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDateReg.Location = New System.Drawing.Point(4, 4)
        Me.txtDateReg.Name = "txtDateReg"
        Me.txtDateReg.Size = New System.Drawing.Size(68, 13)
        Me.txtDateReg.TabIndex = 0
        Me.txtDateReg.Text = "TextBox1"
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(8, 208)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Prev Own"
        Me.Label14.TextAlign = "MiddleLeft"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.txtowners)
        Me.Panel11.Location = New System.Drawing.Point(64, 208)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(80, 24)
        Me.Panel11.TabIndex = 25
        '
        'txtowners
        '
        Me.txtowners.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtowners.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtowners.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtowners.Location = New System.Drawing.Point(4, 4)
        Me.txtowners.Name = "txtowners"
        Me.txtowners.Size = New System.Drawing.Size(68, 13)
        Me.txtowners.TabIndex = 0
        Me.txtowners.Text = "TextBox1"
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(152, 208)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Miles"
        Me.Label15.TextAlign = "MiddleLeft"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.txtMileage)
        Me.Panel12.Location = New System.Drawing.Point(184, 208)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(88, 24)
        Me.Panel12.TabIndex = 27
        '
        'txtMileage
        '
        Me.txtMileage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMileage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtMileage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMileage.Location = New System.Drawing.Point(4, 4)
        Me.txtMileage.Name = "txtMileage"
        Me.txtMileage.Size = New System.Drawing.Size(76, 13)
        Me.txtMileage.TabIndex = 0
        Me.txtMileage.Text = "TextBox1"
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(288, 208)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 13)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "VIN"
        Me.Label16.TextAlign = "MiddleLeft"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.txtVin)
        Me.Panel13.Location = New System.Drawing.Point(320, 208)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(160, 24)
        Me.Panel13.TabIndex = 29
        '
        'txtVin
        '
        Me.txtVin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtVin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtVin.Location = New System.Drawing.Point(4, 4)
        Me.txtVin.Name = "txtVin"
        Me.txtVin.Size = New System.Drawing.Size(148, 13)
        Me.txtVin.TabIndex = 0
        Me.txtVin.Text = "txtMobile"
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(152, 176)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 13)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Type"
        Me.Label17.TextAlign = "MiddleLeft"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.txtType)
        Me.Panel14.Location = New System.Drawing.Point(184, 176)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(88, 24)
        Me.Panel14.TabIndex = 31
        '
        'txtType
        '
        Me.txtType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtType.Location = New System.Drawing.Point(4, 4)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(76, 13)
        Me.txtType.TabIndex = 0
        Me.txtType.Text = "TextBox1"
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(512, 176)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "Trim"
        Me.Label18.TextAlign = "MiddleLeft"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.txtTrim)
        Me.Panel15.Location = New System.Drawing.Point(544, 176)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(144, 24)
        Me.Panel15.TabIndex = 33
        '
        'txtTrim
        '
        Me.txtTrim.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTrim.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTrim.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTrim.Location = New System.Drawing.Point(4, 4)
        Me.txtTrim.Name = "txtTrim"
        Me.txtTrim.Size = New System.Drawing.Size(132, 13)
        Me.txtTrim.TabIndex = 0
        Me.txtTrim.Text = "txtMobile"
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(280, 176)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(31, 13)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "Colour"
        Me.Label19.TextAlign = "MiddleLeft"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.txtColour)
        Me.Panel16.Location = New System.Drawing.Point(320, 176)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(160, 24)
        Me.Panel16.TabIndex = 35
        '
        'txtColour
        '
        Me.txtColour.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtColour.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtColour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtColour.Location = New System.Drawing.Point(4, 4)
        Me.txtColour.Name = "txtColour"
        Me.txtColour.Size = New System.Drawing.Size(148, 13)
        Me.txtColour.TabIndex = 0
        Me.txtColour.Text = "TextBox1"
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(488, 392)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 13)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "Checks"
        Me.Label20.TextAlign = "MiddleLeft"
        '
        'tblVehChecks
        '
        Me.tblVehChecks.AllowManualSort = False
        Me.tblVehChecks.AllowMultiSelect = False
        Me.tblVehChecks.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblVehChecks.Appearance.Options.UseFont = True
        Me.tblVehChecks.Backcolor = System.Drawing.Color.Empty
        Me.tblVehChecks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblVehChecks.Checked = False
        Me.tblVehChecks.Cols = 2
        Me.tblVehChecks.ColumnAutoSize = True
        Me.tblVehChecks.DmsDataControl = Nothing
        Me.tblVehChecks.Location = New System.Drawing.Point(488, 416)
        Me.tblVehChecks.Name = "tblVehChecks"
        Me.tblVehChecks.NoRefresh = False
        Me.tblVehChecks.Size = New System.Drawing.Size(256, 128)
        Me.tblVehChecks.TabIndex = 37
        Me.tblVehChecks.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(16, 240)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(43, 13)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "Features"
        Me.Label21.TextAlign = "MiddleLeft"
        '
        'tblFeatures
        '
        Me.tblFeatures.AllowManualSort = False
        Me.tblFeatures.AllowMultiSelect = False
        Me.tblFeatures.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblFeatures.Appearance.Options.UseFont = True
        Me.tblFeatures.Backcolor = System.Drawing.Color.Empty
        Me.tblFeatures.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblFeatures.Checked = False
        Me.tblFeatures.Cols = 1
        Me.tblFeatures.ColumnAutoSize = True
        Me.tblFeatures.DmsDataControl = Nothing
        Me.tblFeatures.Location = New System.Drawing.Point(16, 264)
        Me.tblFeatures.Name = "tblFeatures"
        Me.tblFeatures.NoRefresh = False
        Me.tblFeatures.Size = New System.Drawing.Size(200, 280)
        Me.tblFeatures.TabIndex = 39
        Me.tblFeatures.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'Label22
        '
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(240, 424)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 13)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Service"
        Me.Label22.TextAlign = "MiddleLeft"
        '
        'tblService
        '
        Me.tblService.AllowManualSort = False
        Me.tblService.AllowMultiSelect = False
        Me.tblService.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblService.Appearance.Options.UseFont = True
        Me.tblService.Backcolor = System.Drawing.Color.Empty
        Me.tblService.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblService.Checked = False
        Me.tblService.Cols = 2
        Me.tblService.ColumnAutoSize = True
        Me.tblService.DmsDataControl = Nothing
        Me.tblService.Location = New System.Drawing.Point(240, 448)
        Me.tblService.Name = "tblService"
        Me.tblService.NoRefresh = False
        Me.tblService.Size = New System.Drawing.Size(224, 96)
        Me.tblService.TabIndex = 41
        Me.tblService.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'tblDates
        '
        Me.tblDates.AllowManualSort = False
        Me.tblDates.AllowMultiSelect = False
        Me.tblDates.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDates.Appearance.Options.UseFont = True
        Me.tblDates.Backcolor = System.Drawing.Color.Empty
        Me.tblDates.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblDates.Checked = False
        Me.tblDates.Cols = 2
        Me.tblDates.ColumnAutoSize = True
        Me.tblDates.DmsDataControl = Nothing
        Me.tblDates.Location = New System.Drawing.Point(240, 264)
        Me.tblDates.Name = "tblDates"
        Me.tblDates.NoRefresh = False
        Me.tblDates.Size = New System.Drawing.Size(224, 152)
        Me.tblDates.TabIndex = 42
        Me.tblDates.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'Label23
        '
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(240, 240)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(28, 13)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Dates"
        Me.Label23.TextAlign = "MiddleLeft"
        '
        'Label24
        '
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(488, 240)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 13)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "General Comments"
        Me.Label24.TextAlign = "MiddleLeft"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.txtComments)
        Me.Panel17.Location = New System.Drawing.Point(488, 264)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(256, 112)
        Me.Panel17.TabIndex = 45
        '
        'txtComments
        '
        Me.txtComments.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComments.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtComments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtComments.Location = New System.Drawing.Point(4, 4)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtComments.Size = New System.Drawing.Size(244, 100)
        Me.txtComments.TabIndex = 0
        Me.txtComments.Text = "txtGeneral"
        '
        'Label25
        '
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(696, 176)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(31, 13)
        Me.Label25.TabIndex = 46
        Me.Label25.Text = "Status"
        Me.Label25.TextAlign = "MiddleLeft"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.txtStatus)
        Me.Panel18.Location = New System.Drawing.Point(736, 176)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(144, 24)
        Me.Panel18.TabIndex = 47
        '
        'txtStatus
        '
        Me.txtStatus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStatus.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStatus.Location = New System.Drawing.Point(4, 4)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(132, 13)
        Me.txtStatus.TabIndex = 0
        Me.txtStatus.Text = "TextBox1"
        '
        'btnVisual
        '
        Me.btnVisual.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVisual.Appearance.Options.UseFont = True
        Me.btnVisual.DefaultButton = False
        Me.btnVisual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVisual.Location = New System.Drawing.Point(640, 40)
        Me.btnVisual.Name = "btnVisual"
        Me.btnVisual.Size = New System.Drawing.Size(112, 23)
        Me.btnVisual.TabIndex = 1
        Me.btnVisual.Text = "Visual Inspection"
        Me.btnVisual.UseVisualStyleBackColor = False
        '
        'tblTyres
        '
        Me.tblTyres.AllowManualSort = False
        Me.tblTyres.AllowMultiSelect = False
        Me.tblTyres.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTyres.Appearance.Options.UseFont = True
        Me.tblTyres.Backcolor = System.Drawing.Color.Empty
        Me.tblTyres.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblTyres.Checked = False
        Me.tblTyres.Cols = 2
        Me.tblTyres.ColumnAutoSize = True
        Me.tblTyres.DmsDataControl = Nothing
        Me.tblTyres.Location = New System.Drawing.Point(16, 576)
        Me.tblTyres.Name = "tblTyres"
        Me.tblTyres.NoRefresh = False
        Me.tblTyres.Size = New System.Drawing.Size(200, 128)
        Me.tblTyres.TabIndex = 50
        Me.tblTyres.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'Label26
        '
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(16, 552)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 13)
        Me.Label26.TabIndex = 51
        Me.Label26.Text = "Tyres"
        Me.Label26.TextAlign = "MiddleLeft"
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(240, 552)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(95, 13)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "Comments on Tyres"
        Me.Label27.TextAlign = "MiddleLeft"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.txtTyreComments)
        Me.Panel19.Location = New System.Drawing.Point(240, 576)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(224, 128)
        Me.Panel19.TabIndex = 53
        '
        'txtTyreComments
        '
        Me.txtTyreComments.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTyreComments.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTyreComments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTyreComments.Location = New System.Drawing.Point(4, 4)
        Me.txtTyreComments.Multiline = True
        Me.txtTyreComments.Name = "txtTyreComments"
        Me.txtTyreComments.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtTyreComments.Size = New System.Drawing.Size(212, 116)
        Me.txtTyreComments.TabIndex = 0
        Me.txtTyreComments.Text = "txtTyreComments"
        '
        'tblCheckList
        '
        Me.tblCheckList.AllowManualSort = False
        Me.tblCheckList.AllowMultiSelect = False
        Me.tblCheckList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblCheckList.Appearance.Options.UseFont = True
        Me.tblCheckList.Backcolor = System.Drawing.Color.Empty
        Me.tblCheckList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblCheckList.Checked = False
        Me.tblCheckList.Cols = 2
        Me.tblCheckList.ColumnAutoSize = True
        Me.tblCheckList.DmsDataControl = Nothing
        Me.tblCheckList.Location = New System.Drawing.Point(488, 576)
        Me.tblCheckList.Name = "tblCheckList"
        Me.tblCheckList.NoRefresh = False
        Me.tblCheckList.Size = New System.Drawing.Size(256, 128)
        Me.tblCheckList.TabIndex = 54
        Me.tblCheckList.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'Label28
        '
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(488, 552)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 13)
        Me.Label28.TabIndex = 55
        Me.Label28.Text = "Misc"
        Me.Label28.TextAlign = "MiddleLeft"
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(760, 40)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(112, 23)
        Me.DmsButton2.TabIndex = 2
        Me.DmsButton2.Text = "Overall Assessment"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton3
        '
        Me.DmsButton3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton3.Appearance.Options.UseFont = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(880, 40)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(112, 23)
        Me.DmsButton3.TabIndex = 3
        Me.DmsButton3.Text = "Attachments"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(760, 240)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 13)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Valuation"
        Me.Label9.TextAlign = "MiddleLeft"
        '
        'tblValuation
        '
        Me.tblValuation.AllowManualSort = False
        Me.tblValuation.AllowMultiSelect = False
        Me.tblValuation.Appearance.Font = New System.Drawing.Font("Consolas", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblValuation.Appearance.Options.UseFont = True
        Me.tblValuation.Backcolor = System.Drawing.Color.Empty
        Me.tblValuation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblValuation.Checked = False
        Me.tblValuation.Cols = 2
        Me.tblValuation.ColumnAutoSize = True
        Me.tblValuation.DmsDataControl = Nothing
        Me.tblValuation.Location = New System.Drawing.Point(760, 264)
        Me.tblValuation.Name = "tblValuation"
        Me.tblValuation.NoRefresh = False
        Me.tblValuation.Size = New System.Drawing.Size(232, 440)
        Me.tblValuation.TabIndex = 61
        Me.tblValuation.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'frmViewAppraisal
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.tblValuation)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DmsButton3)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.tblCheckList)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.tblTyres)
        Me.Controls.Add(Me.btnVisual)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.tblDates)
        Me.Controls.Add(Me.tblService)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.tblFeatures)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.tblVehChecks)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblVehicle)
        Me.Controls.Add(Me.lblCustomer)
        Me.Controls.Add(Me.lblAppraisal)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmViewAppraisal"
        Me.Text = "Vehicle Appraisal [View Only]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Panel5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Panel6, 0)
        Me.Controls.SetChildIndex(Me.Panel7, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.lblAppraisal, 0)
        Me.Controls.SetChildIndex(Me.lblCustomer, 0)
        Me.Controls.SetChildIndex(Me.lblVehicle, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.Panel10, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.Panel11, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.Panel12, 0)
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.Panel13, 0)
        Me.Controls.SetChildIndex(Me.Label17, 0)
        Me.Controls.SetChildIndex(Me.Panel14, 0)
        Me.Controls.SetChildIndex(Me.Label18, 0)
        Me.Controls.SetChildIndex(Me.Panel15, 0)
        Me.Controls.SetChildIndex(Me.Label19, 0)
        Me.Controls.SetChildIndex(Me.Panel16, 0)
        Me.Controls.SetChildIndex(Me.Label20, 0)
        Me.Controls.SetChildIndex(Me.tblVehChecks, 0)
        Me.Controls.SetChildIndex(Me.Label21, 0)
        Me.Controls.SetChildIndex(Me.tblFeatures, 0)
        Me.Controls.SetChildIndex(Me.Label22, 0)
        Me.Controls.SetChildIndex(Me.tblService, 0)
        Me.Controls.SetChildIndex(Me.tblDates, 0)
        Me.Controls.SetChildIndex(Me.Label23, 0)
        Me.Controls.SetChildIndex(Me.Label24, 0)
        Me.Controls.SetChildIndex(Me.Panel17, 0)
        Me.Controls.SetChildIndex(Me.Label25, 0)
        Me.Controls.SetChildIndex(Me.Panel18, 0)
        Me.Controls.SetChildIndex(Me.btnVisual, 0)
        Me.Controls.SetChildIndex(Me.tblTyres, 0)
        Me.Controls.SetChildIndex(Me.Label26, 0)
        Me.Controls.SetChildIndex(Me.Label27, 0)
        Me.Controls.SetChildIndex(Me.Panel19, 0)
        Me.Controls.SetChildIndex(Me.tblCheckList, 0)
        Me.Controls.SetChildIndex(Me.Label28, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.DmsButton3, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.tblValuation, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtStaff As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents txtHomeTel As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents txtDateReg As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents txtowners As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents txtMileage As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents txtVin As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents txtType As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents txtTrim As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents txtColour As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents tblVehChecks As DorleVo.DmsTable
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents tblFeatures As DorleVo.DmsTable
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents tblService As DorleVo.DmsTable
    Friend WithEvents tblDates As DorleVo.DmsTable
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents btnVisual As DorleVo.DmsButton
    Friend WithEvents tblTyres As DorleVo.DmsTable
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents Label27 As DorleVo.DmsLabel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents txtTyreComments As System.Windows.Forms.TextBox
    Friend WithEvents tblCheckList As DorleVo.DmsTable
    Friend WithEvents Label28 As DorleVo.DmsLabel
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents lblCustomer As DorleVo.DmsLabel
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents tblValuation As DorleVo.DmsTable
    Friend WithEvents lblAppraisal As DorleVo.DmsLabel
    Friend WithEvents lblVehicle As DorleVo.DmsLabel
End Class
