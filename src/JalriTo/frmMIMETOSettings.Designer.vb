<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMIMETOSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMIMETOSettings))
        Me.CollectingData = New System.Windows.Forms.Label()
        Me.ServMot = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.MethodListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.ldt = New System.Windows.Forms.Label()
        Me.ldvo = New System.Windows.Forms.Label()
        Me.ldp = New System.Windows.Forms.Label()
        Me.ldv = New System.Windows.Forms.Label()
        Me.ldm = New System.Windows.Forms.Label()
        Me.lds = New System.Windows.Forms.Label()
        Me.tachochk = New System.Windows.Forms.CheckBox()
        Me.vosachk = New System.Windows.Forms.CheckBox()
        Me.pmichk = New System.Windows.Forms.CheckBox()
        Me.vhcchk = New System.Windows.Forms.CheckBox()
        Me.motchk = New System.Windows.Forms.CheckBox()
        Me.servicechk = New System.Windows.Forms.CheckBox()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PrServMOT = New System.Windows.Forms.CheckBox()
        Me.PrMOT = New System.Windows.Forms.CheckBox()
        Me.PrServ = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DocServMOT = New System.Windows.Forms.CheckBox()
        Me.DocMOT = New System.Windows.Forms.CheckBox()
        Me.DocServ = New System.Windows.Forms.CheckBox()
        Me.TestButton = New DorleVo.DmsButton()
        Me.GroupControl4 = New DorleVo.DmsGroupControl()
        Me.Mottx = New System.Windows.Forms.TextBox()
        Me.DmsLabel13 = New DorleVo.DmsLabel()
        Me.Servicetx = New System.Windows.Forms.TextBox()
        Me.DmsLabel12 = New DorleVo.DmsLabel()
        Me.Miletx = New System.Windows.Forms.TextBox()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.regdattx = New System.Windows.Forms.TextBox()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.Modeltx = New System.Windows.Forms.TextBox()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.Maketx = New System.Windows.Forms.TextBox()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.Vrmtx = New System.Windows.Forms.TextBox()
        Me.GroupControl5 = New DorleVo.DmsGroupControl()
        Me.addtx5 = New System.Windows.Forms.TextBox()
        Me.addtx1 = New System.Windows.Forms.TextBox()
        Me.addtx4 = New System.Windows.Forms.TextBox()
        Me.addtx2 = New System.Windows.Forms.TextBox()
        Me.addtx3 = New System.Windows.Forms.TextBox()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.Lasttx = New System.Windows.Forms.TextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.EmailBox = New System.Windows.Forms.TextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.Nametx = New System.Windows.Forms.TextBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.Titletx = New System.Windows.Forms.TextBox()
        Me.mobNum = New System.Windows.Forms.TextBox()
        Me.Intef = New System.Windows.Forms.ComboBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.TestJob = New System.Windows.Forms.ComboBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.clickCh = New System.Windows.Forms.CheckBox()
        Me.txtInfo = New System.Windows.Forms.TextBox()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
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
        'CollectingData
        '
        Me.CollectingData.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollectingData.Location = New System.Drawing.Point(14, 142)
        Me.CollectingData.Name = "CollectingData"
        Me.CollectingData.Size = New System.Drawing.Size(390, 18)
        Me.CollectingData.TabIndex = 43
        Me.CollectingData.Text = "Overnight collecting data: "
        Me.CollectingData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ServMot
        '
        Me.ServMot.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServMot.Location = New System.Drawing.Point(12, 115)
        Me.ServMot.Name = "ServMot"
        Me.ServMot.Size = New System.Drawing.Size(390, 18)
        Me.ServMot.TabIndex = 42
        Me.ServMot.Text = "Leading Days between Service and MOT: "
        Me.ServMot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.MethodListView)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 173)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(606, 165)
        Me.GroupControl2.TabIndex = 41
        Me.GroupControl2.Text = "Methods and Leading Days"
        '
        'MethodListView
        '
        Me.MethodListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.MethodListView.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MethodListView.FullRowSelect = True
        Me.MethodListView.GridLines = True
        Me.MethodListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.MethodListView.HideSelection = False
        Me.MethodListView.Location = New System.Drawing.Point(5, 23)
        Me.MethodListView.MultiSelect = False
        Me.MethodListView.Name = "MethodListView"
        Me.MethodListView.Size = New System.Drawing.Size(596, 135)
        Me.MethodListView.TabIndex = 0
        Me.MethodListView.UseCompatibleStateImageBehavior = False
        Me.MethodListView.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Method name"
        Me.ColumnHeader1.Width = 151
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Method sign"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Leading days"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 166
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Active"
        Me.ColumnHeader4.Width = 150
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ldt)
        Me.GroupControl1.Controls.Add(Me.ldvo)
        Me.GroupControl1.Controls.Add(Me.ldp)
        Me.GroupControl1.Controls.Add(Me.ldv)
        Me.GroupControl1.Controls.Add(Me.ldm)
        Me.GroupControl1.Controls.Add(Me.lds)
        Me.GroupControl1.Controls.Add(Me.tachochk)
        Me.GroupControl1.Controls.Add(Me.vosachk)
        Me.GroupControl1.Controls.Add(Me.pmichk)
        Me.GroupControl1.Controls.Add(Me.vhcchk)
        Me.GroupControl1.Controls.Add(Me.motchk)
        Me.GroupControl1.Controls.Add(Me.servicechk)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(665, 90)
        Me.GroupControl1.TabIndex = 40
        Me.GroupControl1.Text = "Jobs and Leading Days"
        '
        'ldt
        '
        Me.ldt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldt.Location = New System.Drawing.Point(473, 50)
        Me.ldt.Name = "ldt"
        Me.ldt.Size = New System.Drawing.Size(85, 31)
        Me.ldt.TabIndex = 41
        Me.ldt.Text = "Leading Days "
        Me.ldt.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ldt.Visible = False
        '
        'ldvo
        '
        Me.ldvo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldvo.Location = New System.Drawing.Point(382, 50)
        Me.ldvo.Name = "ldvo"
        Me.ldvo.Size = New System.Drawing.Size(85, 31)
        Me.ldvo.TabIndex = 40
        Me.ldvo.Text = "Leading Days "
        Me.ldvo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ldvo.Visible = False
        '
        'ldp
        '
        Me.ldp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldp.Location = New System.Drawing.Point(291, 50)
        Me.ldp.Name = "ldp"
        Me.ldp.Size = New System.Drawing.Size(85, 31)
        Me.ldp.TabIndex = 39
        Me.ldp.Text = "Leading Days "
        Me.ldp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ldp.Visible = False
        '
        'ldv
        '
        Me.ldv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldv.Location = New System.Drawing.Point(200, 50)
        Me.ldv.Name = "ldv"
        Me.ldv.Size = New System.Drawing.Size(85, 31)
        Me.ldv.TabIndex = 38
        Me.ldv.Text = "Leading Days "
        Me.ldv.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ldv.Visible = False
        '
        'ldm
        '
        Me.ldm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldm.Location = New System.Drawing.Point(109, 50)
        Me.ldm.Name = "ldm"
        Me.ldm.Size = New System.Drawing.Size(85, 31)
        Me.ldm.TabIndex = 37
        Me.ldm.Text = "Leading Days "
        Me.ldm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ldm.Visible = False
        '
        'lds
        '
        Me.lds.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lds.Location = New System.Drawing.Point(13, 50)
        Me.lds.Name = "lds"
        Me.lds.Size = New System.Drawing.Size(85, 31)
        Me.lds.TabIndex = 36
        Me.lds.Text = "Leading Days "
        Me.lds.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lds.Visible = False
        '
        'tachochk
        '
        Me.tachochk.AutoSize = True
        Me.tachochk.Enabled = False
        Me.tachochk.Location = New System.Drawing.Point(481, 27)
        Me.tachochk.Name = "tachochk"
        Me.tachochk.Size = New System.Drawing.Size(61, 17)
        Me.tachochk.TabIndex = 5
        Me.tachochk.Text = "TACHO"
        Me.tachochk.UseVisualStyleBackColor = True
        '
        'vosachk
        '
        Me.vosachk.AutoSize = True
        Me.vosachk.Enabled = False
        Me.vosachk.Location = New System.Drawing.Point(391, 27)
        Me.vosachk.Name = "vosachk"
        Me.vosachk.Size = New System.Drawing.Size(53, 17)
        Me.vosachk.TabIndex = 4
        Me.vosachk.Text = "VOSA"
        Me.vosachk.UseVisualStyleBackColor = True
        '
        'pmichk
        '
        Me.pmichk.AutoSize = True
        Me.pmichk.Enabled = False
        Me.pmichk.Location = New System.Drawing.Point(300, 27)
        Me.pmichk.Name = "pmichk"
        Me.pmichk.Size = New System.Drawing.Size(44, 17)
        Me.pmichk.TabIndex = 3
        Me.pmichk.Text = "PMI"
        Me.pmichk.UseVisualStyleBackColor = True
        '
        'vhcchk
        '
        Me.vhcchk.AutoSize = True
        Me.vhcchk.Enabled = False
        Me.vhcchk.Location = New System.Drawing.Point(212, 27)
        Me.vhcchk.Name = "vhcchk"
        Me.vhcchk.Size = New System.Drawing.Size(46, 17)
        Me.vhcchk.TabIndex = 2
        Me.vhcchk.Text = "VHC"
        Me.vhcchk.UseVisualStyleBackColor = True
        '
        'motchk
        '
        Me.motchk.AutoSize = True
        Me.motchk.Enabled = False
        Me.motchk.Location = New System.Drawing.Point(116, 27)
        Me.motchk.Name = "motchk"
        Me.motchk.Size = New System.Drawing.Size(48, 17)
        Me.motchk.TabIndex = 1
        Me.motchk.Text = "MOT"
        Me.motchk.UseVisualStyleBackColor = True
        Me.motchk.Visible = False
        '
        'servicechk
        '
        Me.servicechk.AutoSize = True
        Me.servicechk.Enabled = False
        Me.servicechk.Location = New System.Drawing.Point(21, 27)
        Me.servicechk.Name = "servicechk"
        Me.servicechk.Size = New System.Drawing.Size(68, 17)
        Me.servicechk.TabIndex = 0
        Me.servicechk.Text = "SERVICE"
        Me.servicechk.UseVisualStyleBackColor = True
        Me.servicechk.Visible = False
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.Label2)
        Me.GroupControl3.Controls.Add(Me.PrServMOT)
        Me.GroupControl3.Controls.Add(Me.PrMOT)
        Me.GroupControl3.Controls.Add(Me.PrServ)
        Me.GroupControl3.Controls.Add(Me.Label1)
        Me.GroupControl3.Controls.Add(Me.DocServMOT)
        Me.GroupControl3.Controls.Add(Me.DocMOT)
        Me.GroupControl3.Controls.Add(Me.DocServ)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 354)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(334, 146)
        Me.GroupControl3.TabIndex = 44
        Me.GroupControl3.Text = "Letter templates checker"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 18)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Priniting letters: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrServMOT
        '
        Me.PrServMOT.AutoSize = True
        Me.PrServMOT.Enabled = False
        Me.PrServMOT.Location = New System.Drawing.Point(203, 119)
        Me.PrServMOT.Name = "PrServMOT"
        Me.PrServMOT.Size = New System.Drawing.Size(94, 17)
        Me.PrServMOT.TabIndex = 47
        Me.PrServMOT.Text = "SERVICE/MOT"
        Me.PrServMOT.UseVisualStyleBackColor = True
        '
        'PrMOT
        '
        Me.PrMOT.AutoSize = True
        Me.PrMOT.Enabled = False
        Me.PrMOT.Location = New System.Drawing.Point(129, 119)
        Me.PrMOT.Name = "PrMOT"
        Me.PrMOT.Size = New System.Drawing.Size(48, 17)
        Me.PrMOT.TabIndex = 46
        Me.PrMOT.Text = "MOT"
        Me.PrMOT.UseVisualStyleBackColor = True
        '
        'PrServ
        '
        Me.PrServ.AutoSize = True
        Me.PrServ.Enabled = False
        Me.PrServ.Location = New System.Drawing.Point(16, 119)
        Me.PrServ.Name = "PrServ"
        Me.PrServ.Size = New System.Drawing.Size(68, 17)
        Me.PrServ.TabIndex = 45
        Me.PrServ.Text = "SERVICE"
        Me.PrServ.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 18)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "DocMail letters: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DocServMOT
        '
        Me.DocServMOT.AutoSize = True
        Me.DocServMOT.Enabled = False
        Me.DocServMOT.Location = New System.Drawing.Point(203, 60)
        Me.DocServMOT.Name = "DocServMOT"
        Me.DocServMOT.Size = New System.Drawing.Size(94, 17)
        Me.DocServMOT.TabIndex = 8
        Me.DocServMOT.Text = "SERVICE/MOT"
        Me.DocServMOT.UseVisualStyleBackColor = True
        '
        'DocMOT
        '
        Me.DocMOT.AutoSize = True
        Me.DocMOT.Enabled = False
        Me.DocMOT.Location = New System.Drawing.Point(129, 60)
        Me.DocMOT.Name = "DocMOT"
        Me.DocMOT.Size = New System.Drawing.Size(48, 17)
        Me.DocMOT.TabIndex = 7
        Me.DocMOT.Text = "MOT"
        Me.DocMOT.UseVisualStyleBackColor = True
        '
        'DocServ
        '
        Me.DocServ.AutoSize = True
        Me.DocServ.Enabled = False
        Me.DocServ.Location = New System.Drawing.Point(16, 60)
        Me.DocServ.Name = "DocServ"
        Me.DocServ.Size = New System.Drawing.Size(68, 17)
        Me.DocServ.TabIndex = 6
        Me.DocServ.Text = "SERVICE"
        Me.DocServ.UseVisualStyleBackColor = True
        '
        'TestButton
        '
        Me.TestButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestButton.Appearance.Options.UseFont = True
        Me.TestButton.DefaultButton = False
        Me.TestButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TestButton.ImageOptions.Image = CType(resources.GetObject("TestButton.ImageOptions.Image"), System.Drawing.Image)
        Me.TestButton.Location = New System.Drawing.Point(17, 469)
        Me.TestButton.Name = "TestButton"
        Me.TestButton.Size = New System.Drawing.Size(111, 33)
        Me.TestButton.TabIndex = 45
        Me.TestButton.Text = "Test interface"
        Me.TestButton.UseVisualStyleBackColor = False
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.Mottx)
        Me.GroupControl4.Controls.Add(Me.DmsLabel13)
        Me.GroupControl4.Controls.Add(Me.Servicetx)
        Me.GroupControl4.Controls.Add(Me.DmsLabel12)
        Me.GroupControl4.Controls.Add(Me.Miletx)
        Me.GroupControl4.Controls.Add(Me.DmsLabel11)
        Me.GroupControl4.Controls.Add(Me.regdattx)
        Me.GroupControl4.Controls.Add(Me.DmsLabel10)
        Me.GroupControl4.Controls.Add(Me.Modeltx)
        Me.GroupControl4.Controls.Add(Me.DmsLabel9)
        Me.GroupControl4.Controls.Add(Me.Maketx)
        Me.GroupControl4.Controls.Add(Me.DmsLabel7)
        Me.GroupControl4.Controls.Add(Me.Vrmtx)
        Me.GroupControl4.Controls.Add(Me.GroupControl5)
        Me.GroupControl4.Controls.Add(Me.DmsLabel8)
        Me.GroupControl4.Controls.Add(Me.DmsLabel6)
        Me.GroupControl4.Controls.Add(Me.DmsLabel2)
        Me.GroupControl4.Controls.Add(Me.Lasttx)
        Me.GroupControl4.Controls.Add(Me.DmsLabel5)
        Me.GroupControl4.Controls.Add(Me.EmailBox)
        Me.GroupControl4.Controls.Add(Me.DmsLabel1)
        Me.GroupControl4.Controls.Add(Me.Nametx)
        Me.GroupControl4.Controls.Add(Me.DmsLabel4)
        Me.GroupControl4.Controls.Add(Me.Titletx)
        Me.GroupControl4.Controls.Add(Me.mobNum)
        Me.GroupControl4.Controls.Add(Me.Intef)
        Me.GroupControl4.Controls.Add(Me.DmsLabel3)
        Me.GroupControl4.Controls.Add(Me.TestJob)
        Me.GroupControl4.Controls.Add(Me.Label11)
        Me.GroupControl4.Controls.Add(Me.clickCh)
        Me.GroupControl4.Controls.Add(Me.txtInfo)
        Me.GroupControl4.Controls.Add(Me.TestButton)
        Me.GroupControl4.Location = New System.Drawing.Point(696, 12)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(493, 507)
        Me.GroupControl4.TabIndex = 46
        Me.GroupControl4.Text = "Test Interface"
        '
        'Mottx
        '
        Me.Mottx.Location = New System.Drawing.Point(284, 241)
        Me.Mottx.Name = "Mottx"
        Me.Mottx.Size = New System.Drawing.Size(105, 21)
        Me.Mottx.TabIndex = 87
        Me.Mottx.Text = "26/12/2019"
        '
        'DmsLabel13
        '
        Me.DmsLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel13.ImageAlign = Nothing
        Me.DmsLabel13.Location = New System.Drawing.Point(225, 244)
        Me.DmsLabel13.Name = "DmsLabel13"
        Me.DmsLabel13.Size = New System.Drawing.Size(51, 13)
        Me.DmsLabel13.TabIndex = 86
        Me.DmsLabel13.Text = "MOT date:"
        Me.DmsLabel13.TextAlign = Nothing
        '
        'Servicetx
        '
        Me.Servicetx.Location = New System.Drawing.Point(284, 214)
        Me.Servicetx.Name = "Servicetx"
        Me.Servicetx.Size = New System.Drawing.Size(105, 21)
        Me.Servicetx.TabIndex = 85
        Me.Servicetx.Text = "18/12/2019"
        '
        'DmsLabel12
        '
        Me.DmsLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel12.ImageAlign = Nothing
        Me.DmsLabel12.Location = New System.Drawing.Point(214, 217)
        Me.DmsLabel12.Name = "DmsLabel12"
        Me.DmsLabel12.Size = New System.Drawing.Size(64, 13)
        Me.DmsLabel12.TabIndex = 84
        Me.DmsLabel12.Text = "Service date:"
        Me.DmsLabel12.TextAlign = Nothing
        '
        'Miletx
        '
        Me.Miletx.Location = New System.Drawing.Point(284, 187)
        Me.Miletx.Name = "Miletx"
        Me.Miletx.Size = New System.Drawing.Size(105, 21)
        Me.Miletx.TabIndex = 83
        Me.Miletx.Text = "500"
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(238, 190)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(40, 13)
        Me.DmsLabel11.TabIndex = 82
        Me.DmsLabel11.Text = "Mileage:"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'regdattx
        '
        Me.regdattx.Location = New System.Drawing.Point(284, 160)
        Me.regdattx.Name = "regdattx"
        Me.regdattx.Size = New System.Drawing.Size(105, 21)
        Me.regdattx.TabIndex = 81
        Me.regdattx.Text = "21/02/2019"
        '
        'DmsLabel10
        '
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(225, 163)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel10.TabIndex = 80
        Me.DmsLabel10.Text = "Reg. Date:"
        Me.DmsLabel10.TextAlign = Nothing
        '
        'Modeltx
        '
        Me.Modeltx.Location = New System.Drawing.Point(284, 133)
        Me.Modeltx.Name = "Modeltx"
        Me.Modeltx.Size = New System.Drawing.Size(105, 21)
        Me.Modeltx.TabIndex = 79
        Me.Modeltx.Text = "ZOE"
        '
        'DmsLabel9
        '
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(246, 138)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(32, 13)
        Me.DmsLabel9.TabIndex = 78
        Me.DmsLabel9.Text = "Model:"
        Me.DmsLabel9.TextAlign = Nothing
        '
        'Maketx
        '
        Me.Maketx.Location = New System.Drawing.Point(284, 106)
        Me.Maketx.Name = "Maketx"
        Me.Maketx.Size = New System.Drawing.Size(105, 21)
        Me.Maketx.TabIndex = 77
        Me.Maketx.Text = "Renault"
        '
        'DmsLabel7
        '
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(249, 108)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(29, 13)
        Me.DmsLabel7.TabIndex = 76
        Me.DmsLabel7.Text = "Make:"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'Vrmtx
        '
        Me.Vrmtx.Location = New System.Drawing.Point(284, 79)
        Me.Vrmtx.Name = "Vrmtx"
        Me.Vrmtx.Size = New System.Drawing.Size(105, 21)
        Me.Vrmtx.TabIndex = 75
        Me.Vrmtx.Text = "ABC123"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.addtx5)
        Me.GroupControl5.Controls.Add(Me.addtx1)
        Me.GroupControl5.Controls.Add(Me.addtx4)
        Me.GroupControl5.Controls.Add(Me.addtx2)
        Me.GroupControl5.Controls.Add(Me.addtx3)
        Me.GroupControl5.Location = New System.Drawing.Point(12, 103)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(176, 143)
        Me.GroupControl5.TabIndex = 74
        Me.GroupControl5.Text = "Address"
        '
        'addtx5
        '
        Me.addtx5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addtx5.Location = New System.Drawing.Point(5, 117)
        Me.addtx5.Name = "addtx5"
        Me.addtx5.Size = New System.Drawing.Size(166, 21)
        Me.addtx5.TabIndex = 73
        '
        'addtx1
        '
        Me.addtx1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addtx1.Location = New System.Drawing.Point(5, 21)
        Me.addtx1.Name = "addtx1"
        Me.addtx1.Size = New System.Drawing.Size(166, 21)
        Me.addtx1.TabIndex = 66
        Me.addtx1.Text = "1 Sample Road"
        '
        'addtx4
        '
        Me.addtx4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addtx4.Location = New System.Drawing.Point(6, 92)
        Me.addtx4.Name = "addtx4"
        Me.addtx4.Size = New System.Drawing.Size(166, 21)
        Me.addtx4.TabIndex = 72
        '
        'addtx2
        '
        Me.addtx2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addtx2.Location = New System.Drawing.Point(5, 44)
        Me.addtx2.Name = "addtx2"
        Me.addtx2.Size = New System.Drawing.Size(166, 21)
        Me.addtx2.TabIndex = 68
        Me.addtx2.Text = "Sampletown"
        '
        'addtx3
        '
        Me.addtx3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addtx3.Location = New System.Drawing.Point(5, 68)
        Me.addtx3.Name = "addtx3"
        Me.addtx3.Size = New System.Drawing.Size(166, 21)
        Me.addtx3.TabIndex = 70
        Me.addtx3.Text = "AB1 2CD"
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(253, 81)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(25, 13)
        Me.DmsLabel8.TabIndex = 69
        Me.DmsLabel8.Text = "VRM:"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(12, 82)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel6.TabIndex = 65
        Me.DmsLabel6.Text = "Last name:"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(209, 53)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(69, 13)
        Me.DmsLabel2.TabIndex = 57
        Me.DmsLabel2.Text = "Email address:"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'Lasttx
        '
        Me.Lasttx.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lasttx.Location = New System.Drawing.Point(80, 77)
        Me.Lasttx.Name = "Lasttx"
        Me.Lasttx.Size = New System.Drawing.Size(108, 21)
        Me.Lasttx.TabIndex = 64
        Me.Lasttx.Text = "Smith"
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(12, 53)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(54, 13)
        Me.DmsLabel5.TabIndex = 63
        Me.DmsLabel5.Text = "First name:"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'EmailBox
        '
        Me.EmailBox.Location = New System.Drawing.Point(284, 53)
        Me.EmailBox.Name = "EmailBox"
        Me.EmailBox.Size = New System.Drawing.Size(182, 21)
        Me.EmailBox.TabIndex = 55
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(211, 27)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(67, 13)
        Me.DmsLabel1.TabIndex = 56
        Me.DmsLabel1.Text = "Mobile phone:"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'Nametx
        '
        Me.Nametx.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nametx.Location = New System.Drawing.Point(79, 50)
        Me.Nametx.Name = "Nametx"
        Me.Nametx.Size = New System.Drawing.Size(81, 21)
        Me.Nametx.TabIndex = 62
        Me.Nametx.Text = "John"
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(12, 26)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(24, 13)
        Me.DmsLabel4.TabIndex = 61
        Me.DmsLabel4.Text = "Title:"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'Titletx
        '
        Me.Titletx.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titletx.Location = New System.Drawing.Point(79, 23)
        Me.Titletx.Name = "Titletx"
        Me.Titletx.Size = New System.Drawing.Size(41, 21)
        Me.Titletx.TabIndex = 60
        Me.Titletx.Text = "Mr"
        '
        'mobNum
        '
        Me.mobNum.Location = New System.Drawing.Point(286, 25)
        Me.mobNum.Name = "mobNum"
        Me.mobNum.Size = New System.Drawing.Size(141, 21)
        Me.mobNum.TabIndex = 54
        '
        'Intef
        '
        Me.Intef.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Intef.FormattingEnabled = True
        Me.Intef.Items.AddRange(New Object() {"EMAIL", "SMS", "LETTERS"})
        Me.Intef.Location = New System.Drawing.Point(85, 276)
        Me.Intef.Name = "Intef"
        Me.Intef.Size = New System.Drawing.Size(121, 21)
        Me.Intef.TabIndex = 59
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(24, 279)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(49, 13)
        Me.DmsLabel3.TabIndex = 58
        Me.DmsLabel3.Text = "Interface:"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'TestJob
        '
        Me.TestJob.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TestJob.FormattingEnabled = True
        Me.TestJob.Items.AddRange(New Object() {"SERVICE", "MOT", "SERVICE/MOT"})
        Me.TestJob.Location = New System.Drawing.Point(350, 276)
        Me.TestJob.Name = "TestJob"
        Me.TestJob.Size = New System.Drawing.Size(121, 21)
        Me.TestJob.TabIndex = 53
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(289, 279)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Follow Up"
        Me.Label11.TextAlign = Nothing
        '
        'clickCh
        '
        Me.clickCh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.clickCh.Location = New System.Drawing.Point(319, 473)
        Me.clickCh.Name = "clickCh"
        Me.clickCh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.clickCh.Size = New System.Drawing.Size(152, 24)
        Me.clickCh.TabIndex = 51
        Me.clickCh.Text = "Do not use Click-2-Mail"
        '
        'txtInfo
        '
        Me.txtInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInfo.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfo.ForeColor = System.Drawing.Color.DimGray
        Me.txtInfo.Location = New System.Drawing.Point(17, 317)
        Me.txtInfo.Multiline = True
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.ReadOnly = True
        Me.txtInfo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtInfo.Size = New System.Drawing.Size(471, 142)
        Me.txtInfo.TabIndex = 50
        '
        'frmMIMETOSettings
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 540)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.CollectingData)
        Me.Controls.Add(Me.ServMot)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "frmMIMETOSettings"
        Me.Text = "MIMETO Settings"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl2, 0)
        Me.Controls.SetChildIndex(Me.ServMot, 0)
        Me.Controls.SetChildIndex(Me.CollectingData, 0)
        Me.Controls.SetChildIndex(Me.GroupControl3, 0)
        Me.Controls.SetChildIndex(Me.GroupControl4, 0)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents tachochk As System.Windows.Forms.CheckBox
    Friend WithEvents vosachk As System.Windows.Forms.CheckBox
    Friend WithEvents pmichk As System.Windows.Forms.CheckBox
    Friend WithEvents vhcchk As System.Windows.Forms.CheckBox
    Friend WithEvents motchk As System.Windows.Forms.CheckBox
    Friend WithEvents servicechk As System.Windows.Forms.CheckBox
    Friend WithEvents CollectingData As System.Windows.Forms.Label
    Friend WithEvents ServMot As System.Windows.Forms.Label
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents MethodListView As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ldt As System.Windows.Forms.Label
    Friend WithEvents ldvo As System.Windows.Forms.Label
    Friend WithEvents ldp As System.Windows.Forms.Label
    Friend WithEvents ldv As System.Windows.Forms.Label
    Friend WithEvents ldm As System.Windows.Forms.Label
    Friend WithEvents lds As System.Windows.Forms.Label
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PrServMOT As System.Windows.Forms.CheckBox
    Friend WithEvents PrMOT As System.Windows.Forms.CheckBox
    Friend WithEvents PrServ As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DocServMOT As System.Windows.Forms.CheckBox
    Friend WithEvents DocMOT As System.Windows.Forms.CheckBox
    Friend WithEvents DocServ As System.Windows.Forms.CheckBox
    Friend WithEvents TestButton As DorleVo.DmsButton
    Friend WithEvents GroupControl4 As DorleVo.DmsGroupControl
    Friend WithEvents txtInfo As TextBox
    Friend WithEvents clickCh As CheckBox
    Friend WithEvents TestJob As ComboBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents EmailBox As TextBox
    Friend WithEvents mobNum As TextBox
    Friend WithEvents Intef As ComboBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents addtx3 As TextBox
    Friend WithEvents DmsLabel8 As DorleVo.DmsLabel
    Friend WithEvents addtx2 As TextBox
    Friend WithEvents addtx1 As TextBox
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents Lasttx As TextBox
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents Nametx As TextBox
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents Titletx As TextBox
    Friend WithEvents GroupControl5 As DorleVo.DmsGroupControl
    Friend WithEvents addtx5 As TextBox
    Friend WithEvents addtx4 As TextBox
    Friend WithEvents Mottx As TextBox
    Friend WithEvents DmsLabel13 As DorleVo.DmsLabel
    Friend WithEvents Servicetx As TextBox
    Friend WithEvents DmsLabel12 As DorleVo.DmsLabel
    Friend WithEvents Miletx As TextBox
    Friend WithEvents DmsLabel11 As DorleVo.DmsLabel
    Friend WithEvents regdattx As TextBox
    Friend WithEvents DmsLabel10 As DorleVo.DmsLabel
    Friend WithEvents Modeltx As TextBox
    Friend WithEvents DmsLabel9 As DorleVo.DmsLabel
    Friend WithEvents Maketx As TextBox
    Friend WithEvents DmsLabel7 As DorleVo.DmsLabel
    Friend WithEvents Vrmtx As TextBox
End Class
