Partial Public Class frmDmsTelephoneCalls
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsTelephoneCalls))
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem37 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem40 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem42 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem44 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem46 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem47 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem48 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem48 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pnlNavOuter = New System.Windows.Forms.Panel()
        Me.pnlNavInner = New System.Windows.Forms.Panel()
        Me.pnlTopLeft = New System.Windows.Forms.Panel()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.dmsBtnNext = New DorleVo.DmsButton()
        Me.dmsButtonPrev = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.dmsMdlCustVeh = New DorleVo.DmsModel()
        Me.pnlAdditionalFrame = New System.Windows.Forms.Panel()
        Me.pnlAdditional = New System.Windows.Forms.Panel()
        Me.dmsTblAdditional = New DorleVo.DmsTable()
        Me.pnlAdditionalTitle = New System.Windows.Forms.Panel()
        Me.lblAdditionalTitle = New DorleVo.DmsLabel()
        Me.btnAdditionalClose = New System.Windows.Forms.Button()
        Me.pnlCallHandler = New System.Windows.Forms.Panel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.dmsChkIncorrect = New DorleVo.DmsCheckBox()
        Me.cmdChkComplete = New DorleVo.DmsCheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.dmsTxtCallNotes = New DorleVo.DmsTextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.dmsChkRejected = New DorleVo.DmsCheckBox()
        Me.DmsCboRejectReason = New DorleVo.DmsLookup()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblRecs = New DorleVo.DmsLabel()
        Me.pnlStatus = New System.Windows.Forms.Panel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.lblSts = New DorleVo.DmsLabel()
        Me.pnlFUType = New System.Windows.Forms.Panel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.lblFUType = New DorleVo.DmsLabel()
        Me.pnlMob = New System.Windows.Forms.Panel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.lblMobNo = New DorleVo.DmsLabel()
        Me.pnlTel = New System.Windows.Forms.Panel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.lblMainTel = New DorleVo.DmsLabel()
        Me.btnErrors = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblNextSvc = New DorleVo.DmsLabel()
        Me.lblNextMot = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.lblCustomerName = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.lblAddress = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.lblEmailAddress = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.lblVeh = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.lblVrm = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.lblMileage = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.lblProfile = New DorleVo.DmsLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.dmsChkNoAnswer = New DorleVo.DmsCheckBox()
        Me.dmsChkResched = New DorleVo.DmsCheckBox()
        Me.dmsTxtResched = New DorleVo.DmsTextBox()
        Me.txtHidden = New System.Windows.Forms.TextBox()
        Me.ilMenu = New System.Windows.Forms.ImageList(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnRecFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecPrevious = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecNext = New DevExpress.XtraBars.BarButtonItem()
        Me.btnModifyCustomer = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateTask = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDeleteMailshot = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustServHist = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportRostrvm = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClear = New DevExpress.XtraBars.BarButtonItem()
        Me.btnBookAppt = New DevExpress.XtraBars.BarButtonItem()
        Me.btnItmDocMail = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRecLast = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCustSms = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancelAppt = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSummary = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPreviousContact = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pageIcontact = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GroupBox1.SuspendLayout()
        Me.pnlNavOuter.SuspendLayout()
        Me.pnlNavInner.SuspendLayout()
        Me.pnlAdditionalFrame.SuspendLayout()
        Me.pnlAdditional.SuspendLayout()
        Me.pnlAdditionalTitle.SuspendLayout()
        Me.pnlCallHandler.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.dmsChkIncorrect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdChkComplete.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.dmsChkRejected.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.pnlStatus.SuspendLayout()
        Me.pnlFUType.SuspendLayout()
        Me.pnlMob.SuspendLayout()
        Me.pnlTel.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dmsChkNoAnswer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmsChkResched.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 552)
        Me.StatusBar1.Size = New System.Drawing.Size(1032, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "")
        Me.imgIcons.Images.SetKeyName(2, "#11")
        Me.imgIcons.Images.SetKeyName(3, "#18")
        Me.imgIcons.Images.SetKeyName(4, "#108")
        Me.imgIcons.Images.SetKeyName(5, "#111")
        Me.imgIcons.Images.SetKeyName(6, "#147")
        Me.imgIcons.Images.SetKeyName(7, "#032")
        Me.imgIcons.Images.SetKeyName(8, "#030")
        Me.imgIcons.Images.SetKeyName(9, "#102")
        Me.imgIcons.Images.SetKeyName(10, "#142")
        Me.imgIcons.Images.SetKeyName(11, "#237")
        Me.imgIcons.Images.SetKeyName(12, "#672")
        Me.imgIcons.Images.SetKeyName(13, "#695")
        Me.imgIcons.Images.SetKeyName(14, "#12")
        Me.imgIcons.Images.SetKeyName(15, "#134")
        Me.imgIcons.Images.SetKeyName(16, "#154")
        Me.imgIcons.Images.SetKeyName(17, "#392")
        Me.imgIcons.Images.SetKeyName(18, "#404")
        Me.imgIcons.Images.SetKeyName(19, "#994")
        Me.imgIcons.Images.SetKeyName(20, "#1001")
        Me.imgIcons.Images.SetKeyName(21, "#1035")
        Me.imgIcons.Images.SetKeyName(22, "#1083")
        Me.imgIcons.Images.SetKeyName(23, "#1153")
        Me.imgIcons.Images.SetKeyName(24, "#142 (2)")
        Me.imgIcons.Images.SetKeyName(25, "#755")
        Me.imgIcons.Images.SetKeyName(26, "#1015")
        '
        'pnlHeader
        '
        Me.pnlHeader.Location = New System.Drawing.Point(8, 560)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(96, 16)
        Me.pnlHeader.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.pnlNavOuter)
        Me.GroupBox1.Controls.Add(Me.dmsMdlCustVeh)
        Me.GroupBox1.Controls.Add(Me.pnlAdditionalFrame)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(648, 560)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(448, 48)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Call Navigation"
        Me.GroupBox1.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(496, 712)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(80, 40)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Call Information"
        '
        'pnlNavOuter
        '
        Me.pnlNavOuter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlNavOuter.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlNavOuter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNavOuter.Controls.Add(Me.pnlNavInner)
        Me.pnlNavOuter.Location = New System.Drawing.Point(160, 704)
        Me.pnlNavOuter.Name = "pnlNavOuter"
        Me.pnlNavOuter.Size = New System.Drawing.Size(0, 56)
        Me.pnlNavOuter.TabIndex = 32
        Me.pnlNavOuter.Visible = False
        '
        'pnlNavInner
        '
        Me.pnlNavInner.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlNavInner.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlNavInner.Controls.Add(Me.pnlTopLeft)
        Me.pnlNavInner.Controls.Add(Me.DmsButton2)
        Me.pnlNavInner.Controls.Add(Me.dmsBtnNext)
        Me.pnlNavInner.Controls.Add(Me.dmsButtonPrev)
        Me.pnlNavInner.Controls.Add(Me.DmsButton1)
        Me.pnlNavInner.Location = New System.Drawing.Point(2, 2)
        Me.pnlNavInner.Name = "pnlNavInner"
        Me.pnlNavInner.Size = New System.Drawing.Size(26, 50)
        Me.pnlNavInner.TabIndex = 0
        '
        'pnlTopLeft
        '
        Me.pnlTopLeft.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTopLeft.BackColor = System.Drawing.Color.White
        Me.pnlTopLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlTopLeft.Name = "pnlTopLeft"
        Me.pnlTopLeft.Size = New System.Drawing.Size(26, 50)
        Me.pnlTopLeft.TabIndex = 35
        '
        'DmsButton2
        '
        Me.DmsButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(-72, 12)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(41, 24)
        Me.DmsButton2.TabIndex = 31
        Me.DmsButton2.Text = ">>|"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'dmsBtnNext
        '
        Me.dmsBtnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnNext.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnNext.Appearance.Options.UseFont = True
        Me.dmsBtnNext.DefaultButton = False
        Me.dmsBtnNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnNext.Location = New System.Drawing.Point(-112, 12)
        Me.dmsBtnNext.Name = "dmsBtnNext"
        Me.dmsBtnNext.Size = New System.Drawing.Size(41, 24)
        Me.dmsBtnNext.TabIndex = 2
        Me.dmsBtnNext.Text = ">>"
        Me.dmsBtnNext.UseVisualStyleBackColor = False
        '
        'dmsButtonPrev
        '
        Me.dmsButtonPrev.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsButtonPrev.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsButtonPrev.Appearance.Options.UseFont = True
        Me.dmsButtonPrev.DefaultButton = False
        Me.dmsButtonPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsButtonPrev.Location = New System.Drawing.Point(-232, 12)
        Me.dmsButtonPrev.Name = "dmsButtonPrev"
        Me.dmsButtonPrev.Size = New System.Drawing.Size(41, 24)
        Me.dmsButtonPrev.TabIndex = 3
        Me.dmsButtonPrev.Text = "<<"
        Me.dmsButtonPrev.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(-272, 12)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(41, 24)
        Me.DmsButton1.TabIndex = 30
        Me.DmsButton1.Text = "|<<"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'dmsMdlCustVeh
        '
        Me.dmsMdlCustVeh.Amc = 10
        Me.dmsMdlCustVeh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsMdlCustVeh.Boat = False
        Me.dmsMdlCustVeh.Caravan = False
        Me.dmsMdlCustVeh.DmsDataControl = Nothing
        Me.dmsMdlCustVeh.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsMdlCustVeh.Location = New System.Drawing.Point(8, 736)
        Me.dmsMdlCustVeh.MultiValued = False
        Me.dmsMdlCustVeh.Name = "dmsMdlCustVeh"
        Me.dmsMdlCustVeh.PriceListOnly = False
        Me.dmsMdlCustVeh.ReadOnly = True
        Me.dmsMdlCustVeh.RecordName = _DATREC
        Me.dmsMdlCustVeh.Size = New System.Drawing.Size(0, 24)
        Me.dmsMdlCustVeh.Svmc = 0
        Me.dmsMdlCustVeh.TabIndex = 9
        Me.dmsMdlCustVeh.VehicleType = Nothing
        Me.dmsMdlCustVeh.ViewOnly = True
        Me.dmsMdlCustVeh.Visible = False
        Me.dmsMdlCustVeh.Vmc = 0
        '
        'pnlAdditionalFrame
        '
        Me.pnlAdditionalFrame.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlAdditionalFrame.BackColor = System.Drawing.Color.LightSlateGray
        Me.pnlAdditionalFrame.Controls.Add(Me.pnlAdditional)
        Me.pnlAdditionalFrame.Location = New System.Drawing.Point(712, 624)
        Me.pnlAdditionalFrame.Name = "pnlAdditionalFrame"
        Me.pnlAdditionalFrame.Size = New System.Drawing.Size(0, 232)
        Me.pnlAdditionalFrame.TabIndex = 44
        Me.pnlAdditionalFrame.Visible = False
        '
        'pnlAdditional
        '
        Me.pnlAdditional.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlAdditional.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlAdditional.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAdditional.Controls.Add(Me.dmsTblAdditional)
        Me.pnlAdditional.Controls.Add(Me.pnlAdditionalTitle)
        Me.pnlAdditional.Location = New System.Drawing.Point(3, 3)
        Me.pnlAdditional.Name = "pnlAdditional"
        Me.pnlAdditional.Size = New System.Drawing.Size(0, 224)
        Me.pnlAdditional.TabIndex = 43
        '
        'dmsTblAdditional
        '
        Me.dmsTblAdditional.AllowManualSort = False
        Me.dmsTblAdditional.AllowMultiSelect = False
        Me.dmsTblAdditional.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTblAdditional.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTblAdditional.Appearance.Options.UseFont = True
        Me.dmsTblAdditional.Backcolor = System.Drawing.Color.Empty
        Me.dmsTblAdditional.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmsTblAdditional.Checked = False
        Me.dmsTblAdditional.Cols = 8
        Me.dmsTblAdditional.ColumnAutoSize = True
        Me.dmsTblAdditional.DmsDataControl = Nothing
        Me.dmsTblAdditional.Location = New System.Drawing.Point(8, 40)
        Me.dmsTblAdditional.Name = "dmsTblAdditional"
        Me.dmsTblAdditional.NoRefresh = False
        Me.dmsTblAdditional.Size = New System.Drawing.Size(26, 168)
        Me.dmsTblAdditional.TabIndex = 1
        Me.dmsTblAdditional.TableStyle = DorleVo.DmsTable.Style.Sheet
        '
        'pnlAdditionalTitle
        '
        Me.pnlAdditionalTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlAdditionalTitle.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlAdditionalTitle.Controls.Add(Me.lblAdditionalTitle)
        Me.pnlAdditionalTitle.Controls.Add(Me.btnAdditionalClose)
        Me.pnlAdditionalTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlAdditionalTitle.Name = "pnlAdditionalTitle"
        Me.pnlAdditionalTitle.Size = New System.Drawing.Size(39, 32)
        Me.pnlAdditionalTitle.TabIndex = 0
        '
        'lblAdditionalTitle
        '
        Me.lblAdditionalTitle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdditionalTitle.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblAdditionalTitle.Appearance.Options.UseFont = True
        Me.lblAdditionalTitle.Appearance.Options.UseForeColor = True
        Me.lblAdditionalTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAdditionalTitle.ImageAlign = Nothing
        Me.lblAdditionalTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblAdditionalTitle.Name = "lblAdditionalTitle"
        Me.lblAdditionalTitle.Size = New System.Drawing.Size(115, 16)
        Me.lblAdditionalTitle.TabIndex = 12
        Me.lblAdditionalTitle.Text = "Additional Vehicles"
        Me.lblAdditionalTitle.TextAlign = "MiddleLeft"
        '
        'btnAdditionalClose
        '
        Me.btnAdditionalClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdditionalClose.BackColor = System.Drawing.Color.Gainsboro
        Me.btnAdditionalClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdditionalClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdditionalClose.Location = New System.Drawing.Point(-9, 4)
        Me.btnAdditionalClose.Name = "btnAdditionalClose"
        Me.btnAdditionalClose.Size = New System.Drawing.Size(30, 24)
        Me.btnAdditionalClose.TabIndex = 0
        Me.btnAdditionalClose.Text = "X"
        Me.btnAdditionalClose.UseVisualStyleBackColor = False
        '
        'pnlCallHandler
        '
        Me.pnlCallHandler.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCallHandler.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlCallHandler.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCallHandler.Controls.Add(Me.GroupBox8)
        Me.pnlCallHandler.Controls.Add(Me.GroupBox7)
        Me.pnlCallHandler.Controls.Add(Me.GroupBox6)
        Me.pnlCallHandler.Controls.Add(Me.GroupBox5)
        Me.pnlCallHandler.Controls.Add(Me.GroupBox4)
        Me.pnlCallHandler.Controls.Add(Me.GroupBox3)
        Me.pnlCallHandler.Controls.Add(Me.txtHidden)
        Me.pnlCallHandler.Location = New System.Drawing.Point(0, 96)
        Me.pnlCallHandler.Name = "pnlCallHandler"
        Me.pnlCallHandler.Size = New System.Drawing.Size(1096, 424)
        Me.pnlCallHandler.TabIndex = 34
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.dmsChkIncorrect)
        Me.GroupBox8.Controls.Add(Me.cmdChkComplete)
        Me.GroupBox8.Location = New System.Drawing.Point(728, 312)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(360, 96)
        Me.GroupBox8.TabIndex = 57
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Actions - Remains in MIMETO / Moves to Next Contact Method"
        '
        'dmsChkIncorrect
        '
        Me.dmsChkIncorrect.Amc = 0
        Me.dmsChkIncorrect.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.dmsChkIncorrect.DmsDataControl = Nothing
        Me.dmsChkIncorrect.enabled = True
        Me.dmsChkIncorrect.FlatStyle = "Flat"
        Me.dmsChkIncorrect.Location = New System.Drawing.Point(16, 32)
        Me.dmsChkIncorrect.Name = "dmsChkIncorrect"
        Me.dmsChkIncorrect.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsChkIncorrect.Properties.Appearance.Options.UseFont = True
        Me.dmsChkIncorrect.Properties.Caption = "Wrong Number"
        Me.dmsChkIncorrect.RecordName = Nothing
        Me.dmsChkIncorrect.Size = New System.Drawing.Size(136, 19)
        Me.dmsChkIncorrect.Svmc = 0
        Me.dmsChkIncorrect.TabIndex = 8
        Me.dmsChkIncorrect.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.dmsChkIncorrect.TextImageRelation = Nothing
        Me.dmsChkIncorrect.UseVisualStyleBackColor = False
        Me.dmsChkIncorrect.Vmc = 0
        '
        'cmdChkComplete
        '
        Me.cmdChkComplete.Amc = 0
        Me.cmdChkComplete.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.cmdChkComplete.DmsDataControl = Nothing
        Me.cmdChkComplete.enabled = True
        Me.cmdChkComplete.FlatStyle = "Flat"
        Me.cmdChkComplete.Location = New System.Drawing.Point(16, 64)
        Me.cmdChkComplete.Name = "cmdChkComplete"
        Me.cmdChkComplete.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChkComplete.Properties.Appearance.Options.UseFont = True
        Me.cmdChkComplete.Properties.Caption = "Move to Next Contact Method"
        Me.cmdChkComplete.RecordName = Nothing
        Me.cmdChkComplete.Size = New System.Drawing.Size(320, 19)
        Me.cmdChkComplete.Svmc = 0
        Me.cmdChkComplete.TabIndex = 9
        Me.cmdChkComplete.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.cmdChkComplete.TextImageRelation = Nothing
        Me.cmdChkComplete.UseVisualStyleBackColor = False
        Me.cmdChkComplete.Vmc = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.dmsTxtCallNotes)
        Me.GroupBox7.Location = New System.Drawing.Point(720, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(368, 288)
        Me.GroupBox7.TabIndex = 56
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Conversation Notes"
        '
        'dmsTxtCallNotes
        '
        Me.dmsTxtCallNotes.Amc = 1
        Me.dmsTxtCallNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTxtCallNotes.Appearance.Font = New System.Drawing.Font("Consolas", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtCallNotes.Appearance.Options.UseFont = True
        Me.dmsTxtCallNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtCallNotes.DmsDataControl = Nothing
        Me.dmsTxtCallNotes.IsModified = False
        Me.dmsTxtCallNotes.IsSage = False
        Me.dmsTxtCallNotes.Location = New System.Drawing.Point(8, 32)
        Me.dmsTxtCallNotes.MultiLine = True
        Me.dmsTxtCallNotes.MultiLineSeperator = "ü"
        Me.dmsTxtCallNotes.Name = "dmsTxtCallNotes"
        Me.dmsTxtCallNotes.Password = False
        Me.dmsTxtCallNotes.RecordName = "CallNotes"
        Me.dmsTxtCallNotes.SelectionStart = 0
        Me.dmsTxtCallNotes.Size = New System.Drawing.Size(352, 240)
        Me.dmsTxtCallNotes.Svmc = 0
        Me.dmsTxtCallNotes.TabIndex = 0
        Me.dmsTxtCallNotes.Type = DorleVo.DmsTextBox.DataType.Memo
        Me.dmsTxtCallNotes.Vmc = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.dmsChkRejected)
        Me.GroupBox6.Controls.Add(Me.DmsCboRejectReason)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(8, 312)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(440, 96)
        Me.GroupBox6.TabIndex = 55
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Actions - Item Removed from MIMETO"
        '
        'dmsChkRejected
        '
        Me.dmsChkRejected.Amc = 0
        Me.dmsChkRejected.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.dmsChkRejected.DmsDataControl = Nothing
        Me.dmsChkRejected.enabled = True
        Me.dmsChkRejected.FlatStyle = "Flat"
        Me.dmsChkRejected.Location = New System.Drawing.Point(16, 32)
        Me.dmsChkRejected.Name = "dmsChkRejected"
        Me.dmsChkRejected.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsChkRejected.Properties.Appearance.Options.UseFont = True
        Me.dmsChkRejected.Properties.Caption = "Customer Declined Follow-Up, because: "
        Me.dmsChkRejected.RecordName = Nothing
        Me.dmsChkRejected.Size = New System.Drawing.Size(248, 19)
        Me.dmsChkRejected.Svmc = 0
        Me.dmsChkRejected.TabIndex = 2
        Me.dmsChkRejected.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.dmsChkRejected.TextImageRelation = Nothing
        Me.dmsChkRejected.UseVisualStyleBackColor = False
        Me.dmsChkRejected.Vmc = 0
        '
        'DmsCboRejectReason
        '
        Me.DmsCboRejectReason.AllowCreate = True
        Me.DmsCboRejectReason.Amc = 1
        Me.DmsCboRejectReason.DefaultValue = Nothing
        Me.DmsCboRejectReason.Description = Nothing
        Me.DmsCboRejectReason.DmsDataControl = Nothing
        Me.DmsCboRejectReason.DmsRecordName = "RejectReason"
        Me.DmsCboRejectReason.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCboRejectReason.IsCompany = False
        Me.DmsCboRejectReason.Location = New System.Drawing.Point(264, 32)
        Me.DmsCboRejectReason.LookupAmc = "1"
        Me.DmsCboRejectReason.LookupFileName = "PROFILE.TABLES"
        Me.DmsCboRejectReason.LookupItemName = "NOFOLLOWUPREASON"
        Me.DmsCboRejectReason.Name = "DmsCboRejectReason"
        Me.DmsCboRejectReason.Size = New System.Drawing.Size(168, 24)
        Me.DmsCboRejectReason.Svmc = 0
        Me.DmsCboRejectReason.TabIndex = 3
        Me.DmsCboRejectReason.Value = Nothing
        Me.DmsCboRejectReason.Vmc = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblRecs)
        Me.GroupBox5.Controls.Add(Me.pnlStatus)
        Me.GroupBox5.Controls.Add(Me.pnlFUType)
        Me.GroupBox5.Controls.Add(Me.pnlMob)
        Me.GroupBox5.Controls.Add(Me.pnlTel)
        Me.GroupBox5.Controls.Add(Me.btnErrors)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(8, 15)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(704, 112)
        Me.GroupBox5.TabIndex = 54
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Follow-Up Information"
        '
        'lblRecs
        '
        Me.lblRecs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecs.Appearance.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblRecs.Appearance.Options.UseFont = True
        Me.lblRecs.Appearance.Options.UseForeColor = True
        Me.lblRecs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRecs.ImageAlign = Nothing
        Me.lblRecs.Location = New System.Drawing.Point(8, 24)
        Me.lblRecs.Name = "lblRecs"
        Me.lblRecs.Size = New System.Drawing.Size(44, 15)
        Me.lblRecs.TabIndex = 5
        Me.lblRecs.Text = "1 of 10"
        Me.lblRecs.TextAlign = "MiddleLeft"
        '
        'pnlStatus
        '
        Me.pnlStatus.BackColor = System.Drawing.Color.White
        Me.pnlStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStatus.Controls.Add(Me.Label4)
        Me.pnlStatus.Controls.Add(Me.lblSts)
        Me.pnlStatus.Location = New System.Drawing.Point(88, 24)
        Me.pnlStatus.Name = "pnlStatus"
        Me.pnlStatus.Size = New System.Drawing.Size(608, 32)
        Me.pnlStatus.TabIndex = 33
        '
        'Label4
        '
        Me.Label4.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Appearance.Options.UseBackColor = True
        Me.Label4.Appearance.Options.UseFont = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(0, -2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "   Status:   "
        Me.Label4.TextAlign = "MiddleRight"
        '
        'lblSts
        '
        Me.lblSts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSts.Appearance.BackColor = System.Drawing.Color.White
        Me.lblSts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSts.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblSts.Appearance.Options.UseBackColor = True
        Me.lblSts.Appearance.Options.UseFont = True
        Me.lblSts.Appearance.Options.UseForeColor = True
        Me.lblSts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSts.ImageAlign = Nothing
        Me.lblSts.Location = New System.Drawing.Point(80, -2)
        Me.lblSts.Name = "lblSts"
        Me.lblSts.Size = New System.Drawing.Size(96, 18)
        Me.lblSts.TabIndex = 8
        Me.lblSts.Text = "Awaiting Call"
        Me.lblSts.TextAlign = "MiddleLeft"
        '
        'pnlFUType
        '
        Me.pnlFUType.BackColor = System.Drawing.Color.White
        Me.pnlFUType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFUType.Controls.Add(Me.Label13)
        Me.pnlFUType.Controls.Add(Me.lblFUType)
        Me.pnlFUType.Location = New System.Drawing.Point(88, 64)
        Me.pnlFUType.Name = "pnlFUType"
        Me.pnlFUType.Size = New System.Drawing.Size(184, 32)
        Me.pnlFUType.TabIndex = 49
        '
        'Label13
        '
        Me.Label13.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.Label13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Appearance.Options.UseBackColor = True
        Me.Label13.Appearance.Options.UseFont = True
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(0, -2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 16)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Follow Up:"
        Me.Label13.TextAlign = "MiddleLeft"
        '
        'lblFUType
        '
        Me.lblFUType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFUType.Appearance.BackColor = System.Drawing.Color.White
        Me.lblFUType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFUType.Appearance.Options.UseBackColor = True
        Me.lblFUType.Appearance.Options.UseFont = True
        Me.lblFUType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFUType.ImageAlign = Nothing
        Me.lblFUType.Location = New System.Drawing.Point(80, -2)
        Me.lblFUType.Name = "lblFUType"
        Me.lblFUType.Size = New System.Drawing.Size(48, 15)
        Me.lblFUType.TabIndex = 8
        Me.lblFUType.Text = "Service"
        Me.lblFUType.TextAlign = "MiddleLeft"
        '
        'pnlMob
        '
        Me.pnlMob.BackColor = System.Drawing.Color.White
        Me.pnlMob.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMob.Controls.Add(Me.Label15)
        Me.pnlMob.Controls.Add(Me.lblMobNo)
        Me.pnlMob.Location = New System.Drawing.Point(280, 64)
        Me.pnlMob.Name = "pnlMob"
        Me.pnlMob.Size = New System.Drawing.Size(208, 32)
        Me.pnlMob.TabIndex = 51
        '
        'Label15
        '
        Me.Label15.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.Label15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Appearance.Options.UseBackColor = True
        Me.Label15.Appearance.Options.UseFont = True
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(0, -2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 16)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Mob:"
        Me.Label15.TextAlign = "MiddleRight"
        '
        'lblMobNo
        '
        Me.lblMobNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMobNo.Appearance.BackColor = System.Drawing.Color.White
        Me.lblMobNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMobNo.Appearance.Options.UseBackColor = True
        Me.lblMobNo.Appearance.Options.UseFont = True
        Me.lblMobNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMobNo.ImageAlign = Nothing
        Me.lblMobNo.Location = New System.Drawing.Point(80, -2)
        Me.lblMobNo.Name = "lblMobNo"
        Me.lblMobNo.Size = New System.Drawing.Size(88, 15)
        Me.lblMobNo.TabIndex = 8
        Me.lblMobNo.Text = "07700900000"
        Me.lblMobNo.TextAlign = "MiddleLeft"
        '
        'pnlTel
        '
        Me.pnlTel.BackColor = System.Drawing.Color.White
        Me.pnlTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTel.Controls.Add(Me.Label14)
        Me.pnlTel.Controls.Add(Me.lblMainTel)
        Me.pnlTel.Location = New System.Drawing.Point(496, 64)
        Me.pnlTel.Name = "pnlTel"
        Me.pnlTel.Size = New System.Drawing.Size(200, 32)
        Me.pnlTel.TabIndex = 50
        '
        'Label14
        '
        Me.Label14.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.Label14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Appearance.Options.UseBackColor = True
        Me.Label14.Appearance.Options.UseFont = True
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(0, -2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 16)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Tel:"
        Me.Label14.TextAlign = "MiddleRight"
        '
        'lblMainTel
        '
        Me.lblMainTel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMainTel.Appearance.BackColor = System.Drawing.Color.White
        Me.lblMainTel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainTel.Appearance.Options.UseBackColor = True
        Me.lblMainTel.Appearance.Options.UseFont = True
        Me.lblMainTel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMainTel.ImageAlign = Nothing
        Me.lblMainTel.Location = New System.Drawing.Point(80, -2)
        Me.lblMainTel.Name = "lblMainTel"
        Me.lblMainTel.Size = New System.Drawing.Size(88, 15)
        Me.lblMainTel.TabIndex = 8
        Me.lblMainTel.Text = "01632960000"
        Me.lblMainTel.TextAlign = "MiddleLeft"
        '
        'btnErrors
        '
        Me.btnErrors.BackColor = System.Drawing.Color.Gainsboro
        Me.btnErrors.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnErrors.ForeColor = System.Drawing.Color.Black
        Me.btnErrors.Location = New System.Drawing.Point(8, 56)
        Me.btnErrors.Name = "btnErrors"
        Me.btnErrors.Size = New System.Drawing.Size(40, 24)
        Me.btnErrors.TabIndex = 34
        Me.btnErrors.TabStop = False
        Me.btnErrors.Text = "?"
        Me.btnErrors.UseVisualStyleBackColor = False
        Me.btnErrors.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblNextSvc)
        Me.GroupBox4.Controls.Add(Me.lblNextMot)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.lblCustomerName)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.lblAddress)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.lblEmailAddress)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.lblVeh)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.lblVrm)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.lblMileage)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.lblProfile)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(704, 176)
        Me.GroupBox4.TabIndex = 53
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Other Customer Details"
        '
        'lblNextSvc
        '
        Me.lblNextSvc.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNextSvc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNextSvc.Appearance.Options.UseBackColor = True
        Me.lblNextSvc.Appearance.Options.UseFont = True
        Me.lblNextSvc.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblNextSvc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNextSvc.ImageAlign = Nothing
        Me.lblNextSvc.Location = New System.Drawing.Point(368, 136)
        Me.lblNextSvc.Name = "lblNextSvc"
        Me.lblNextSvc.Size = New System.Drawing.Size(64, 17)
        Me.lblNextSvc.TabIndex = 50
        Me.lblNextSvc.Text = "21/21/9999"
        Me.lblNextSvc.TextAlign = "MiddleLeft"
        '
        'lblNextMot
        '
        Me.lblNextMot.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblNextMot.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNextMot.Appearance.Options.UseBackColor = True
        Me.lblNextMot.Appearance.Options.UseFont = True
        Me.lblNextMot.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblNextMot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblNextMot.ImageAlign = Nothing
        Me.lblNextMot.Location = New System.Drawing.Point(520, 136)
        Me.lblNextMot.Name = "lblNextMot"
        Me.lblNextMot.Size = New System.Drawing.Size(64, 17)
        Me.lblNextMot.TabIndex = 49
        Me.lblNextMot.Text = "21/12/9999"
        Me.lblNextMot.TextAlign = "MiddleLeft"
        '
        'Label6
        '
        Me.Label6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Appearance.Options.UseFont = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(288, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 15)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Service Date"
        Me.Label6.TextAlign = "MiddleLeft"
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(456, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 15)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "MOT Date"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Appearance.Options.UseFont = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Name"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'lblCustomerName
        '
        Me.lblCustomerName.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCustomerName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerName.Appearance.Options.UseBackColor = True
        Me.lblCustomerName.Appearance.Options.UseFont = True
        Me.lblCustomerName.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblCustomerName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCustomerName.ImageAlign = Nothing
        Me.lblCustomerName.Location = New System.Drawing.Point(72, 32)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Size = New System.Drawing.Size(83, 17)
        Me.lblCustomerName.TabIndex = 35
        Me.lblCustomerName.Text = "Mr A Customer"
        Me.lblCustomerName.TextAlign = "MiddleLeft"
        '
        'Label8
        '
        Me.Label8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Appearance.Options.UseFont = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 15)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Address"
        Me.Label8.TextAlign = "MiddleLeft"
        '
        'lblAddress
        '
        Me.lblAddress.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAddress.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.Appearance.Options.UseBackColor = True
        Me.lblAddress.Appearance.Options.UseFont = True
        Me.lblAddress.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblAddress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAddress.ImageAlign = Nothing
        Me.lblAddress.Location = New System.Drawing.Point(72, 64)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(102, 15)
        Me.lblAddress.TabIndex = 38
        Me.lblAddress.Text = "1 Sample Street"
        Me.lblAddress.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Appearance.Options.UseBackColor = True
        Me.Label11.Appearance.Options.UseFont = True
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(312, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 15)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "Email"
        Me.Label11.TextAlign = "MiddleLeft"
        '
        'lblEmailAddress
        '
        Me.lblEmailAddress.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEmailAddress.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailAddress.Appearance.Options.UseBackColor = True
        Me.lblEmailAddress.Appearance.Options.UseFont = True
        Me.lblEmailAddress.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblEmailAddress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEmailAddress.ImageAlign = Nothing
        Me.lblEmailAddress.Location = New System.Drawing.Point(368, 32)
        Me.lblEmailAddress.Name = "lblEmailAddress"
        Me.lblEmailAddress.Size = New System.Drawing.Size(55, 17)
        Me.lblEmailAddress.TabIndex = 46
        Me.lblEmailAddress.Text = "a@b.com"
        Me.lblEmailAddress.TextAlign = "MiddleLeft"
        '
        'Label5
        '
        Me.Label5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Appearance.Options.UseBackColor = True
        Me.Label5.Appearance.Options.UseFont = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(304, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 15)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Vehicle"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'lblVeh
        '
        Me.lblVeh.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVeh.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVeh.Appearance.Options.UseBackColor = True
        Me.lblVeh.Appearance.Options.UseFont = True
        Me.lblVeh.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblVeh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVeh.ImageAlign = Nothing
        Me.lblVeh.Location = New System.Drawing.Point(368, 64)
        Me.lblVeh.Name = "lblVeh"
        Me.lblVeh.Size = New System.Drawing.Size(80, 17)
        Me.lblVeh.TabIndex = 40
        Me.lblVeh.Text = "Bugatti Veyron"
        Me.lblVeh.TextAlign = "MiddleLeft"
        '
        'Label7
        '
        Me.Label7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Appearance.Options.UseFont = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(312, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 15)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Reg"
        Me.Label7.TextAlign = "MiddleLeft"
        '
        'lblVrm
        '
        Me.lblVrm.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVrm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVrm.Appearance.Options.UseBackColor = True
        Me.lblVrm.Appearance.Options.UseFont = True
        Me.lblVrm.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblVrm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVrm.ImageAlign = Nothing
        Me.lblVrm.Location = New System.Drawing.Point(368, 96)
        Me.lblVrm.Name = "lblVrm"
        Me.lblVrm.Size = New System.Drawing.Size(52, 17)
        Me.lblVrm.TabIndex = 41
        Me.lblVrm.Text = "YS62AZZ"
        Me.lblVrm.TextAlign = "MiddleLeft"
        '
        'Label9
        '
        Me.Label9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Appearance.Options.UseFont = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(456, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 15)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Mileage"
        Me.Label9.TextAlign = "MiddleLeft"
        '
        'lblMileage
        '
        Me.lblMileage.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMileage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMileage.Appearance.Options.UseBackColor = True
        Me.lblMileage.Appearance.Options.UseFont = True
        Me.lblMileage.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblMileage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMileage.ImageAlign = Nothing
        Me.lblMileage.Location = New System.Drawing.Point(520, 96)
        Me.lblMileage.Name = "lblMileage"
        Me.lblMileage.Size = New System.Drawing.Size(79, 17)
        Me.lblMileage.TabIndex = 42
        Me.lblMileage.Text = "07700900001"
        Me.lblMileage.TextAlign = "MiddleLeft"
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Profile"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'lblProfile
        '
        Me.lblProfile.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProfile.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfile.Appearance.Options.UseBackColor = True
        Me.lblProfile.Appearance.Options.UseFont = True
        Me.lblProfile.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblProfile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblProfile.ImageAlign = Nothing
        Me.lblProfile.Location = New System.Drawing.Point(72, 136)
        Me.lblProfile.Name = "lblProfile"
        Me.lblProfile.Size = New System.Drawing.Size(37, 17)
        Me.lblProfile.TabIndex = 32
        Me.lblProfile.Text = "99999"
        Me.lblProfile.TextAlign = "MiddleLeft"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.dmsChkNoAnswer)
        Me.GroupBox3.Controls.Add(Me.dmsChkResched)
        Me.GroupBox3.Controls.Add(Me.dmsTxtResched)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(456, 312)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(256, 96)
        Me.GroupBox3.TabIndex = 52
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Actions - Item Remains in Telephone List"
        '
        'dmsChkNoAnswer
        '
        Me.dmsChkNoAnswer.Amc = 0
        Me.dmsChkNoAnswer.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.dmsChkNoAnswer.DmsDataControl = Nothing
        Me.dmsChkNoAnswer.enabled = True
        Me.dmsChkNoAnswer.FlatStyle = "Flat"
        Me.dmsChkNoAnswer.Location = New System.Drawing.Point(16, 32)
        Me.dmsChkNoAnswer.Name = "dmsChkNoAnswer"
        Me.dmsChkNoAnswer.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsChkNoAnswer.Properties.Appearance.Options.UseFont = True
        Me.dmsChkNoAnswer.Properties.Caption = "No Answer"
        Me.dmsChkNoAnswer.RecordName = Nothing
        Me.dmsChkNoAnswer.Size = New System.Drawing.Size(96, 19)
        Me.dmsChkNoAnswer.Svmc = 0
        Me.dmsChkNoAnswer.TabIndex = 5
        Me.dmsChkNoAnswer.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.dmsChkNoAnswer.TextImageRelation = Nothing
        Me.dmsChkNoAnswer.UseVisualStyleBackColor = False
        Me.dmsChkNoAnswer.Vmc = 0
        '
        'dmsChkResched
        '
        Me.dmsChkResched.Amc = 0
        Me.dmsChkResched.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.dmsChkResched.DmsDataControl = Nothing
        Me.dmsChkResched.enabled = True
        Me.dmsChkResched.FlatStyle = "Flat"
        Me.dmsChkResched.Location = New System.Drawing.Point(16, 64)
        Me.dmsChkResched.Name = "dmsChkResched"
        Me.dmsChkResched.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsChkResched.Properties.Appearance.Options.UseFont = True
        Me.dmsChkResched.Properties.Caption = "Reschedule Call"
        Me.dmsChkResched.RecordName = Nothing
        Me.dmsChkResched.Size = New System.Drawing.Size(112, 19)
        Me.dmsChkResched.Svmc = 0
        Me.dmsChkResched.TabIndex = 6
        Me.dmsChkResched.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.dmsChkResched.TextImageRelation = Nothing
        Me.dmsChkResched.UseVisualStyleBackColor = False
        Me.dmsChkResched.Vmc = 0
        '
        'dmsTxtResched
        '
        Me.dmsTxtResched.Amc = 1
        Me.dmsTxtResched.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtResched.Appearance.Options.UseFont = True
        Me.dmsTxtResched.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtResched.DmsDataControl = Nothing
        Me.dmsTxtResched.IsModified = False
        Me.dmsTxtResched.IsSage = False
        Me.dmsTxtResched.Location = New System.Drawing.Point(136, 64)
        Me.dmsTxtResched.MultiLine = False
        Me.dmsTxtResched.MultiLineSeperator = "ü"
        Me.dmsTxtResched.Name = "dmsTxtResched"
        Me.dmsTxtResched.Password = False
        Me.dmsTxtResched.RecordName = "Reschedule"
        Me.dmsTxtResched.SelectionStart = 0
        Me.dmsTxtResched.Size = New System.Drawing.Size(112, 24)
        Me.dmsTxtResched.Svmc = 0
        Me.dmsTxtResched.TabIndex = 7
        Me.dmsTxtResched.Type = DorleVo.DmsTextBox.DataType.Date
        Me.dmsTxtResched.Vmc = 0
        '
        'txtHidden
        '
        Me.txtHidden.Location = New System.Drawing.Point(144, 350)
        Me.txtHidden.Name = "txtHidden"
        Me.txtHidden.Size = New System.Drawing.Size(64, 20)
        Me.txtHidden.TabIndex = 4
        Me.txtHidden.Text = "TextBox1"
        '
        'ilMenu
        '
        Me.ilMenu.ImageStream = CType(resources.GetObject("ilMenu.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilMenu.TransparentColor = System.Drawing.Color.Transparent
        Me.ilMenu.Images.SetKeyName(0, "")
        Me.ilMenu.Images.SetKeyName(1, "")
        Me.ilMenu.Images.SetKeyName(2, "")
        Me.ilMenu.Images.SetKeyName(3, "")
        Me.ilMenu.Images.SetKeyName(4, "")
        Me.ilMenu.Images.SetKeyName(5, "")
        '
        'RibbonControl1
        '
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnRecFirst, Me.btnRecPrevious, Me.btnRecNext, Me.btnModifyCustomer, Me.btnCreateTask, Me.btnReport, Me.btnDeleteMailshot, Me.btnClose, Me.btnCustRefresh, Me.btnCustServHist, Me.btnExportRostrvm, Me.btnClear, Me.btnBookAppt, Me.btnItmDocMail, Me.btnRecLast, Me.btnCustEmail, Me.btnCustSms, Me.btnCancel, Me.btnCancelAppt, Me.btnSummary, Me.btnPreviousContact})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 21
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(1096, 116)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnRecFirst
        '
        Me.btnRecFirst.Caption = "First"
        Me.btnRecFirst.CausesValidation = True
        Me.btnRecFirst.Id = 0
        Me.btnRecFirst.ImageOptions.LargeImageIndex = 22
        Me.btnRecFirst.Name = "btnRecFirst"
        ToolTipTitleItem37.Text = "View First"
        ToolTipItem37.LeftIndent = 6
        ToolTipItem37.Text = "View first call item"
        SuperToolTip18.Items.Add(ToolTipTitleItem37)
        SuperToolTip18.Items.Add(ToolTipItem37)
        Me.btnRecFirst.SuperTip = SuperToolTip18
        '
        'btnRecPrevious
        '
        Me.btnRecPrevious.Caption = "Previous"
        Me.btnRecPrevious.CausesValidation = True
        Me.btnRecPrevious.Id = 1
        Me.btnRecPrevious.ImageOptions.LargeImageIndex = 22
        Me.btnRecPrevious.Name = "btnRecPrevious"
        ToolTipTitleItem38.Text = "View Previous"
        ToolTipItem38.LeftIndent = 6
        ToolTipItem38.Text = "View previous call item"
        SuperToolTip19.Items.Add(ToolTipTitleItem38)
        SuperToolTip19.Items.Add(ToolTipItem38)
        Me.btnRecPrevious.SuperTip = SuperToolTip19
        '
        'btnRecNext
        '
        Me.btnRecNext.Caption = "Next"
        Me.btnRecNext.CausesValidation = True
        Me.btnRecNext.Id = 2
        Me.btnRecNext.ImageOptions.LargeImageIndex = 22
        Me.btnRecNext.Name = "btnRecNext"
        ToolTipTitleItem39.Text = "View Next"
        ToolTipItem39.LeftIndent = 6
        ToolTipItem39.Text = "View next call item"
        SuperToolTip20.Items.Add(ToolTipTitleItem39)
        SuperToolTip20.Items.Add(ToolTipItem39)
        Me.btnRecNext.SuperTip = SuperToolTip20
        '
        'btnModifyCustomer
        '
        Me.btnModifyCustomer.Caption = "Modify"
        Me.btnModifyCustomer.CausesValidation = True
        Me.btnModifyCustomer.Id = 3
        Me.btnModifyCustomer.ImageOptions.LargeImageIndex = 5
        Me.btnModifyCustomer.Name = "btnModifyCustomer"
        ToolTipTitleItem40.Text = "View/Edit Customer"
        ToolTipItem40.LeftIndent = 6
        ToolTipItem40.Text = "Edit customer using the view/update customer dialogue"
        SuperToolTip21.Items.Add(ToolTipTitleItem40)
        SuperToolTip21.Items.Add(ToolTipItem40)
        Me.btnModifyCustomer.SuperTip = SuperToolTip21
        '
        'btnCreateTask
        '
        Me.btnCreateTask.Caption = "Create Task"
        Me.btnCreateTask.Id = 4
        Me.btnCreateTask.ImageOptions.LargeImageIndex = 19
        Me.btnCreateTask.Name = "btnCreateTask"
        ToolTipTitleItem41.Text = "Task"
        ToolTipItem41.LeftIndent = 6
        ToolTipItem41.Text = "Create Task for Customer Follow Up" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip22.Items.Add(ToolTipTitleItem41)
        SuperToolTip22.Items.Add(ToolTipItem41)
        Me.btnCreateTask.SuperTip = SuperToolTip22
        '
        'btnReport
        '
        Me.btnReport.Caption = "Report"
        Me.btnReport.Id = 5
        Me.btnReport.ImageOptions.LargeImageIndex = 20
        Me.btnReport.Name = "btnReport"
        ToolTipTitleItem42.Text = "Report"
        ToolTipItem42.LeftIndent = 6
        ToolTipItem42.Text = "Generate Report on the selected customers (which can then be printed or exported " &
    "to spreadsheet)"
        SuperToolTip23.Items.Add(ToolTipTitleItem42)
        SuperToolTip23.Items.Add(ToolTipItem42)
        Me.btnReport.SuperTip = SuperToolTip23
        '
        'btnDeleteMailshot
        '
        Me.btnDeleteMailshot.Caption = "Delete Mailshot"
        Me.btnDeleteMailshot.Id = 6
        Me.btnDeleteMailshot.ImageOptions.LargeImageIndex = 21
        Me.btnDeleteMailshot.Name = "btnDeleteMailshot"
        ToolTipTitleItem43.Text = "Delete Campaign"
        ToolTipItem43.LeftIndent = 6
        ToolTipItem43.Text = "Delete Campaign"
        SuperToolTip24.Items.Add(ToolTipTitleItem43)
        SuperToolTip24.Items.Add(ToolTipItem43)
        Me.btnDeleteMailshot.SuperTip = SuperToolTip24
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 7
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnCustRefresh
        '
        Me.btnCustRefresh.Caption = "Refresh"
        Me.btnCustRefresh.CausesValidation = True
        Me.btnCustRefresh.Id = 8
        Me.btnCustRefresh.ImageOptions.LargeImageIndex = 10
        Me.btnCustRefresh.Name = "btnCustRefresh"
        ToolTipTitleItem44.Text = "Refresh Customer"
        ToolTipItem44.LeftIndent = 6
        ToolTipItem44.Text = "Refresh the customer details from file"
        SuperToolTip25.Items.Add(ToolTipTitleItem44)
        SuperToolTip25.Items.Add(ToolTipItem44)
        Me.btnCustRefresh.SuperTip = SuperToolTip25
        '
        'btnCustServHist
        '
        Me.btnCustServHist.Caption = "Service History"
        Me.btnCustServHist.CausesValidation = True
        Me.btnCustServHist.Id = 9
        Me.btnCustServHist.ImageOptions.LargeImageIndex = 16
        Me.btnCustServHist.Name = "btnCustServHist"
        ToolTipTitleItem45.Text = "View service history"
        ToolTipItem45.LeftIndent = 6
        ToolTipItem45.Text = "Load customer's vehicle service history from file"
        SuperToolTip26.Items.Add(ToolTipTitleItem45)
        SuperToolTip26.Items.Add(ToolTipItem45)
        Me.btnCustServHist.SuperTip = SuperToolTip26
        '
        'btnExportRostrvm
        '
        Me.btnExportRostrvm.Caption = "Export to Rostrvm"
        Me.btnExportRostrvm.Id = 10
        Me.btnExportRostrvm.ImageOptions.LargeImageIndex = 20
        Me.btnExportRostrvm.Name = "btnExportRostrvm"
        '
        'btnClear
        '
        Me.btnClear.Caption = "Clear Fields"
        Me.btnClear.CausesValidation = True
        Me.btnClear.Id = 11
        Me.btnClear.ImageOptions.LargeImageIndex = 13
        Me.btnClear.Name = "btnClear"
        '
        'btnBookAppt
        '
        Me.btnBookAppt.Caption = "Create Appointment"
        Me.btnBookAppt.CausesValidation = True
        Me.btnBookAppt.Id = 12
        Me.btnBookAppt.ImageOptions.LargeImageIndex = 12
        Me.btnBookAppt.Name = "btnBookAppt"
        '
        'btnItmDocMail
        '
        Me.btnItmDocMail.Caption = "Select && Process Mailing Wizard"
        Me.btnItmDocMail.Description = "Select and process a template using Navigator MailaDoc"
        Me.btnItmDocMail.Id = 13
        Me.btnItmDocMail.ImageOptions.LargeImageIndex = 26
        Me.btnItmDocMail.Name = "btnItmDocMail"
        '
        'btnRecLast
        '
        Me.btnRecLast.Caption = "Last"
        Me.btnRecLast.CausesValidation = True
        Me.btnRecLast.Id = 14
        Me.btnRecLast.ImageOptions.LargeImageIndex = 22
        Me.btnRecLast.Name = "btnRecLast"
        ToolTipTitleItem46.Text = "View Last"
        ToolTipItem46.LeftIndent = 6
        ToolTipItem46.Text = "View last call item"
        SuperToolTip27.Items.Add(ToolTipTitleItem46)
        SuperToolTip27.Items.Add(ToolTipItem46)
        Me.btnRecLast.SuperTip = SuperToolTip27
        '
        'btnCustEmail
        '
        Me.btnCustEmail.Caption = "Email Customer"
        Me.btnCustEmail.CausesValidation = True
        Me.btnCustEmail.Id = 15
        Me.btnCustEmail.ImageOptions.LargeImageIndex = 25
        Me.btnCustEmail.Name = "btnCustEmail"
        ToolTipTitleItem47.Text = "Email the customer direct"
        ToolTipItem47.LeftIndent = 6
        ToolTipItem47.Text = "Send the customer an email"
        SuperToolTip28.Items.Add(ToolTipTitleItem47)
        SuperToolTip28.Items.Add(ToolTipItem47)
        Me.btnCustEmail.SuperTip = SuperToolTip28
        '
        'btnCustSms
        '
        Me.btnCustSms.Caption = "Send SMS"
        Me.btnCustSms.CausesValidation = True
        Me.btnCustSms.Id = 16
        Me.btnCustSms.ImageOptions.LargeImageIndex = 24
        Me.btnCustSms.Name = "btnCustSms"
        ToolTipTitleItem48.Text = "Send SMS to Customer"
        ToolTipItem48.LeftIndent = 6
        ToolTipItem48.Text = "Send the customer a text direct"
        SuperToolTip29.Items.Add(ToolTipTitleItem48)
        SuperToolTip29.Items.Add(ToolTipItem48)
        Me.btnCustSms.SuperTip = SuperToolTip29
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.CausesValidation = True
        Me.btnCancel.Id = 17
        Me.btnCancel.ImageOptions.LargeImageIndex = 2
        Me.btnCancel.Name = "btnCancel"
        '
        'btnCancelAppt
        '
        Me.btnCancelAppt.Caption = "Cancel Appointment"
        Me.btnCancelAppt.CausesValidation = True
        Me.btnCancelAppt.Enabled = False
        Me.btnCancelAppt.Id = 18
        Me.btnCancelAppt.ImageOptions.LargeImageIndex = 2
        Me.btnCancelAppt.Name = "btnCancelAppt"
        '
        'btnSummary
        '
        Me.btnSummary.Caption = "Process Summary"
        Me.btnSummary.CausesValidation = True
        Me.btnSummary.Description = "View a summary of the calls I have processed so far"
        Me.btnSummary.Id = 19
        Me.btnSummary.ImageOptions.LargeImageIndex = 19
        Me.btnSummary.Name = "btnSummary"
        '
        'btnPreviousContact
        '
        Me.btnPreviousContact.Caption = "Previous Contact"
        Me.btnPreviousContact.CausesValidation = True
        Me.btnPreviousContact.Description = "View all previous MIMETO contact history"
        Me.btnPreviousContact.Id = 20
        Me.btnPreviousContact.ImageOptions.LargeImageIndex = 20
        Me.btnPreviousContact.Name = "btnPreviousContact"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.pageIcontact, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRecFirst)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRecPrevious)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRecNext)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRecLast)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSummary)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Call List"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnModifyCustomer)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCustRefresh)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnPreviousContact)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCustServHist)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCustSms)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCustEmail)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Customer"
        '
        'pageIcontact
        '
        Me.pageIcontact.ItemLinks.Add(Me.btnClear)
        Me.pageIcontact.ItemLinks.Add(Me.btnBookAppt)
        Me.pageIcontact.ItemLinks.Add(Me.btnCancelAppt)
        Me.pageIcontact.Name = "pageIcontact"
        Me.pageIcontact.Text = "Call Handler"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnCancel)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Close"
        '
        'frmDmsTelephoneCalls
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1096, 530)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlCallHandler)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmDmsTelephoneCalls"
        Me.Text = "Manage Telephone Follow-Up Calls"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlCallHandler, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlNavOuter.ResumeLayout(False)
        Me.pnlNavInner.ResumeLayout(False)
        Me.pnlAdditionalFrame.ResumeLayout(False)
        Me.pnlAdditional.ResumeLayout(False)
        Me.pnlAdditionalTitle.ResumeLayout(False)
        Me.pnlAdditionalTitle.PerformLayout()
        Me.pnlCallHandler.ResumeLayout(False)
        Me.pnlCallHandler.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.dmsChkIncorrect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdChkComplete.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.dmsChkRejected.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.pnlStatus.ResumeLayout(False)
        Me.pnlStatus.PerformLayout()
        Me.pnlFUType.ResumeLayout(False)
        Me.pnlFUType.PerformLayout()
        Me.pnlMob.ResumeLayout(False)
        Me.pnlMob.PerformLayout()
        Me.pnlTel.ResumeLayout(False)
        Me.pnlTel.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.dmsChkNoAnswer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmsChkResched.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
