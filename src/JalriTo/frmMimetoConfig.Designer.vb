<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMimetoConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMimetoConfig))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Email", "5"}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Text Message", "7"}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Telephone", "7"}, -1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Letter", "7"}, -1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Agency", "0"}, -1)
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.btnClose = New DorleVo.DmsButton()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.btnSelectServiceLetter = New DorleVo.DmsButton()
        Me.btnSelectBothLetters = New DorleVo.DmsButton()
        Me.btnSelectMOTLetter = New DorleVo.DmsButton()
        Me.picCtmService = New System.Windows.Forms.PictureBox()
        Me.picCtmMOT = New System.Windows.Forms.PictureBox()
        Me.picCtmServiceMOT = New System.Windows.Forms.PictureBox()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.lvwStreams = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.pnlEmailOpts = New System.Windows.Forms.Panel()
        Me.dmsTxtReplyTo = New DorleVo.DmsTextBox()
        Me.dmsTxtBCC = New DorleVo.DmsTextBox()
        Me.dmsTxtCC = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.dmsChkReceipt = New DorleVo.DmsCheckBox()
        Me.dmsCboPriority = New DorleVo.DmsComboBox()
        Me.dmsChkOpenTrak = New DorleVo.DmsCheckBox()
        Me.dmsChkClickTrak = New DorleVo.DmsCheckBox()
        Me.lblApiKey = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.dmsBtnTempl = New DorleVo.DmsButton()
        Me.dmsBtnJangoReport = New DorleVo.DmsButton()
        Me.pnlSmsOptions = New System.Windows.Forms.Panel()
        Me.pnlMsgBody = New System.Windows.Forms.Panel()
        Me.dmsTxtSmsBody = New DorleVo.DmsTextBox()
        Me.dmsBtnSmsPreview = New DorleVo.DmsButton()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.DmsButton4 = New DorleVo.DmsButton()
        Me.dmsCboSmsFields = New DorleVo.DmsComboBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.pnlAgencyOptions = New System.Windows.Forms.Panel()
        Me.dmsTxtAgencyFilename = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.dmsTxtAgencyUploadUrl = New DorleVo.DmsTextBox()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.dmsTblLetters = New DorleVo.DmsTable()
        Me.dmsBtnAddDoc = New DorleVo.DmsButton()
        Me.DmsButton5 = New DorleVo.DmsButton()
        Me.pnlLead = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.pnlMainSettingsTitle = New System.Windows.Forms.Panel()
        Me.lblMainTitle = New DorleVo.DmsLabel()
        Me.pnlInput = New System.Windows.Forms.Panel()
        Me.txtInputLead = New System.Windows.Forms.TextBox()
        Me.lblBranch = New DorleVo.DmsLabel()
        Me.DmsButton7 = New DorleVo.DmsButton()
        Me.gbLetters = New System.Windows.Forms.GroupBox()
        Me.gbSms = New System.Windows.Forms.GroupBox()
        Me.gbEmail = New System.Windows.Forms.GroupBox()
        Me.gbAgency = New System.Windows.Forms.GroupBox()
        Me.DmsButton6 = New DorleVo.DmsButton()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.DmsButton8 = New DorleVo.DmsButton()
        CType(Me.picCtmService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCtmMOT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCtmServiceMOT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEmailOpts.SuspendLayout()
        CType(Me.dmsChkReceipt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmsChkOpenTrak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmsChkClickTrak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAgencyOptions.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlMainSettingsTitle.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        Me.gbLetters.SuspendLayout()
        Me.gbSms.SuspendLayout()
        Me.gbEmail.SuspendLayout()
        Me.gbAgency.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBar1.Location = New System.Drawing.Point(16, 656)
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
        Me.imgIcons.Images.SetKeyName(23, "")
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(80, 40)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Data"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 0
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(192, 800)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Data"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 1
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox2.Visible = False
        Me.DmsTextBox2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(48, 800)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Secondary Follow Up (Days)"
        Me.Label2.TextAlign = Nothing
        Me.Label2.Visible = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(296, 744)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Data"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 2
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox3.Visible = False
        Me.DmsTextBox3.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(160, 760)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "MOT PreDate (Days)"
        Me.Label3.TextAlign = Nothing
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(24, 760)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Default Contact"
        Me.Label4.TextAlign = Nothing
        Me.Label4.Visible = False
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 4
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = New String() {"Letter", "Telephone"}
        Me.DmsLookup1.DmsRecordName = "Data"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(24, 760)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(320, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 3
        Me.DmsLookup1.Value = New String() {"1", "2"}
        Me.DmsLookup1.Visible = False
        Me.DmsLookup1.Vmc = 0
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = True
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(880, 560)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 23)
        Me.btnClose.TabIndex = 27
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(40, 712)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Service Letter"
        Me.Label5.TextAlign = Nothing
        Me.Label5.Visible = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 6
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(144, 720)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Data"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(280, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 8
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Visible = False
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 7
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(144, 744)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Data"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(280, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 10
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox5.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(32, 768)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "MOT Letter"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 8
        Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(136, 768)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Data"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(280, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 12
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox6.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(24, 736)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Service && MOT Letter"
        Me.Label7.TextAlign = Nothing
        '
        'btnSelectServiceLetter
        '
        Me.btnSelectServiceLetter.DefaultButton = False
        Me.btnSelectServiceLetter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectServiceLetter.Location = New System.Drawing.Point(432, 720)
        Me.btnSelectServiceLetter.Name = "btnSelectServiceLetter"
        Me.btnSelectServiceLetter.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectServiceLetter.TabIndex = 9
        Me.btnSelectServiceLetter.Text = "Select"
        Me.btnSelectServiceLetter.UseVisualStyleBackColor = False
        Me.btnSelectServiceLetter.Visible = False
        '
        'btnSelectBothLetters
        '
        Me.btnSelectBothLetters.DefaultButton = False
        Me.btnSelectBothLetters.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectBothLetters.Location = New System.Drawing.Point(432, 808)
        Me.btnSelectBothLetters.Name = "btnSelectBothLetters"
        Me.btnSelectBothLetters.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectBothLetters.TabIndex = 13
        Me.btnSelectBothLetters.Text = "Select"
        Me.btnSelectBothLetters.UseVisualStyleBackColor = False
        '
        'btnSelectMOTLetter
        '
        Me.btnSelectMOTLetter.DefaultButton = False
        Me.btnSelectMOTLetter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectMOTLetter.Location = New System.Drawing.Point(432, 776)
        Me.btnSelectMOTLetter.Name = "btnSelectMOTLetter"
        Me.btnSelectMOTLetter.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectMOTLetter.TabIndex = 11
        Me.btnSelectMOTLetter.Text = "Select"
        Me.btnSelectMOTLetter.UseVisualStyleBackColor = False
        '
        'picCtmService
        '
        Me.picCtmService.Image = CType(resources.GetObject("picCtmService.Image"), System.Drawing.Image)
        Me.picCtmService.Location = New System.Drawing.Point(520, 736)
        Me.picCtmService.Name = "picCtmService"
        Me.picCtmService.Size = New System.Drawing.Size(32, 32)
        Me.picCtmService.TabIndex = 19
        Me.picCtmService.TabStop = False
        Me.picCtmService.Visible = False
        '
        'picCtmMOT
        '
        Me.picCtmMOT.Image = CType(resources.GetObject("picCtmMOT.Image"), System.Drawing.Image)
        Me.picCtmMOT.Location = New System.Drawing.Point(520, 768)
        Me.picCtmMOT.Name = "picCtmMOT"
        Me.picCtmMOT.Size = New System.Drawing.Size(32, 32)
        Me.picCtmMOT.TabIndex = 20
        Me.picCtmMOT.TabStop = False
        Me.picCtmMOT.Visible = False
        '
        'picCtmServiceMOT
        '
        Me.picCtmServiceMOT.Image = CType(resources.GetObject("picCtmServiceMOT.Image"), System.Drawing.Image)
        Me.picCtmServiceMOT.Location = New System.Drawing.Point(520, 800)
        Me.picCtmServiceMOT.Name = "picCtmServiceMOT"
        Me.picCtmServiceMOT.Size = New System.Drawing.Size(32, 32)
        Me.picCtmServiceMOT.TabIndex = 21
        Me.picCtmServiceMOT.TabStop = False
        Me.picCtmServiceMOT.Visible = False
        '
        'DmsButton3
        '
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(456, 160)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton3.TabIndex = 4
        Me.DmsButton3.Text = "Edit"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(456, 128)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 3
        Me.DmsButton2.Text = "Move Down"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(456, 96)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 2
        Me.DmsButton1.Text = "Move Up"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Appearance.Options.UseFont = True
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(8, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(202, 15)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Customer Contact Methods && Priority "
        Me.Label11.TextAlign = Nothing
        '
        'lvwStreams
        '
        Me.lvwStreams.CheckBoxes = True
        Me.lvwStreams.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvwStreams.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ListViewItem1.Checked = True
        ListViewItem1.StateImageIndex = 1
        ListViewItem1.Tag = "E"
        ListViewItem2.Checked = True
        ListViewItem2.StateImageIndex = 1
        ListViewItem2.Tag = "S"
        ListViewItem3.Checked = True
        ListViewItem3.StateImageIndex = 1
        ListViewItem3.Tag = "T"
        ListViewItem4.Checked = True
        ListViewItem4.StateImageIndex = 1
        ListViewItem4.Tag = "L"
        ListViewItem5.StateImageIndex = 0
        ListViewItem5.Tag = "A"
        Me.lvwStreams.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5})
        Me.lvwStreams.Location = New System.Drawing.Point(8, 96)
        Me.lvwStreams.MultiSelect = False
        Me.lvwStreams.Name = "lvwStreams"
        Me.lvwStreams.Size = New System.Drawing.Size(440, 120)
        Me.lvwStreams.TabIndex = 1
        Me.lvwStreams.UseCompatibleStateImageBehavior = False
        Me.lvwStreams.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Contact Method"
        Me.ColumnHeader1.Width = 122
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Lead Time (days from previous follow up activity)"
        Me.ColumnHeader2.Width = 314
        '
        'Label8
        '
        Me.Label8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Appearance.Options.UseFont = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 15)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Lead Days"
        Me.Label8.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Appearance.Options.UseFont = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(16, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(118, 15)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Document Templates"
        Me.Label9.TextAlign = Nothing
        '
        'pnlEmailOpts
        '
        Me.pnlEmailOpts.Controls.Add(Me.dmsTxtReplyTo)
        Me.pnlEmailOpts.Controls.Add(Me.dmsTxtBCC)
        Me.pnlEmailOpts.Controls.Add(Me.dmsTxtCC)
        Me.pnlEmailOpts.Controls.Add(Me.Label13)
        Me.pnlEmailOpts.Controls.Add(Me.Label14)
        Me.pnlEmailOpts.Controls.Add(Me.Label15)
        Me.pnlEmailOpts.Controls.Add(Me.Label16)
        Me.pnlEmailOpts.Controls.Add(Me.dmsChkReceipt)
        Me.pnlEmailOpts.Controls.Add(Me.dmsCboPriority)
        Me.pnlEmailOpts.Controls.Add(Me.dmsChkOpenTrak)
        Me.pnlEmailOpts.Controls.Add(Me.dmsChkClickTrak)
        Me.pnlEmailOpts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlEmailOpts.Location = New System.Drawing.Point(8, 24)
        Me.pnlEmailOpts.Name = "pnlEmailOpts"
        Me.pnlEmailOpts.Size = New System.Drawing.Size(504, 112)
        Me.pnlEmailOpts.TabIndex = 32
        '
        'dmsTxtReplyTo
        '
        Me.dmsTxtReplyTo.Amc = 3
        Me.dmsTxtReplyTo.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.dmsTxtReplyTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtReplyTo.IsSage = False
        Me.dmsTxtReplyTo.Location = New System.Drawing.Point(72, 72)
        Me.dmsTxtReplyTo.MultiLine = False
        Me.dmsTxtReplyTo.MultiLineSeperator = "ü"
        Me.dmsTxtReplyTo.Name = "dmsTxtReplyTo"
        Me.dmsTxtReplyTo.Password = False
        Me.dmsTxtReplyTo.RecordName = "emailOptions"
        Me.dmsTxtReplyTo.SelectionStart = 0
        Me.dmsTxtReplyTo.Size = New System.Drawing.Size(240, 24)
        Me.dmsTxtReplyTo.Svmc = 0
        Me.dmsTxtReplyTo.TabIndex = 10
        Me.dmsTxtReplyTo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtReplyTo.Vmc = 0
        '
        'dmsTxtBCC
        '
        Me.dmsTxtBCC.Amc = 2
        Me.dmsTxtBCC.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.dmsTxtBCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtBCC.IsSage = False
        Me.dmsTxtBCC.Location = New System.Drawing.Point(72, 40)
        Me.dmsTxtBCC.MultiLine = False
        Me.dmsTxtBCC.MultiLineSeperator = "ü"
        Me.dmsTxtBCC.Name = "dmsTxtBCC"
        Me.dmsTxtBCC.Password = False
        Me.dmsTxtBCC.RecordName = "emailOptions"
        Me.dmsTxtBCC.SelectionStart = 0
        Me.dmsTxtBCC.Size = New System.Drawing.Size(240, 24)
        Me.dmsTxtBCC.Svmc = 0
        Me.dmsTxtBCC.TabIndex = 9
        Me.dmsTxtBCC.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtBCC.Vmc = 0
        '
        'dmsTxtCC
        '
        Me.dmsTxtCC.Amc = 1
        Me.dmsTxtCC.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.dmsTxtCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtCC.IsSage = False
        Me.dmsTxtCC.Location = New System.Drawing.Point(72, 8)
        Me.dmsTxtCC.MultiLine = False
        Me.dmsTxtCC.MultiLineSeperator = "ü"
        Me.dmsTxtCC.Name = "dmsTxtCC"
        Me.dmsTxtCC.Password = False
        Me.dmsTxtCC.RecordName = "emailOptions"
        Me.dmsTxtCC.SelectionStart = 0
        Me.dmsTxtCC.Size = New System.Drawing.Size(240, 24)
        Me.dmsTxtCC.Svmc = 0
        Me.dmsTxtCC.TabIndex = 8
        Me.dmsTxtCC.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtCC.Vmc = 0
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(40, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "BCC"
        Me.Label13.TextAlign = Nothing
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(48, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "CC"
        Me.Label14.TextAlign = Nothing
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(16, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Reply To"
        Me.Label15.TextAlign = Nothing
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(320, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Priority"
        Me.Label16.TextAlign = Nothing
        '
        'dmsChkReceipt
        '
        Me.dmsChkReceipt.Amc = 5
        Me.dmsChkReceipt.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.dmsChkReceipt.enabled = True
        Me.dmsChkReceipt.FlatStyle = "Flat"
        Me.dmsChkReceipt.Location = New System.Drawing.Point(368, 64)
        Me.dmsChkReceipt.Name = "dmsChkReceipt"
        Me.dmsChkReceipt.Properties.Caption = "Read Receipt"
        Me.dmsChkReceipt.RecordName = "emailOptions"
        Me.dmsChkReceipt.Size = New System.Drawing.Size(96, 19)
        Me.dmsChkReceipt.Svmc = 0
        Me.dmsChkReceipt.TabIndex = 13
        Me.dmsChkReceipt.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.dmsChkReceipt.TextImageRelation = Nothing
        Me.dmsChkReceipt.UseVisualStyleBackColor = False
        Me.dmsChkReceipt.Vmc = 0
        '
        'dmsCboPriority
        '
        Me.dmsCboPriority.Amc = 4
        Me.dmsCboPriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboPriority.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsCboPriority.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.dmsCboPriority.Location = New System.Drawing.Point(368, 8)
        Me.dmsCboPriority.Name = "dmsCboPriority"
        Me.dmsCboPriority.RecordName = "emailOptions"
        Me.dmsCboPriority.Size = New System.Drawing.Size(128, 21)
        Me.dmsCboPriority.Svmc = 0
        Me.dmsCboPriority.TabIndex = 11
        Me.dmsCboPriority.Vmc = 0
        '
        'dmsChkOpenTrak
        '
        Me.dmsChkOpenTrak.Amc = 7
        Me.dmsChkOpenTrak.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.dmsChkOpenTrak.enabled = True
        Me.dmsChkOpenTrak.FlatStyle = "Flat"
        Me.dmsChkOpenTrak.Location = New System.Drawing.Point(368, 40)
        Me.dmsChkOpenTrak.Name = "dmsChkOpenTrak"
        Me.dmsChkOpenTrak.Properties.Caption = "Track Opens"
        Me.dmsChkOpenTrak.RecordName = "emailOptions"
        Me.dmsChkOpenTrak.Size = New System.Drawing.Size(96, 19)
        Me.dmsChkOpenTrak.Svmc = 0
        Me.dmsChkOpenTrak.TabIndex = 12
        Me.dmsChkOpenTrak.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.dmsChkOpenTrak.TextImageRelation = Nothing
        Me.dmsChkOpenTrak.UseVisualStyleBackColor = False
        Me.dmsChkOpenTrak.Vmc = 0
        '
        'dmsChkClickTrak
        '
        Me.dmsChkClickTrak.Amc = 6
        Me.dmsChkClickTrak.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.dmsChkClickTrak.enabled = True
        Me.dmsChkClickTrak.FlatStyle = "Flat"
        Me.dmsChkClickTrak.Location = New System.Drawing.Point(368, 88)
        Me.dmsChkClickTrak.Name = "dmsChkClickTrak"
        Me.dmsChkClickTrak.Properties.Caption = "Track Clicks"
        Me.dmsChkClickTrak.RecordName = "emailOptions"
        Me.dmsChkClickTrak.Size = New System.Drawing.Size(96, 19)
        Me.dmsChkClickTrak.Svmc = 0
        Me.dmsChkClickTrak.TabIndex = 14
        Me.dmsChkClickTrak.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.dmsChkClickTrak.TextImageRelation = Nothing
        Me.dmsChkClickTrak.UseVisualStyleBackColor = False
        Me.dmsChkClickTrak.Vmc = 0
        '
        'lblApiKey
        '
        Me.lblApiKey.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblApiKey.ImageAlign = Nothing
        Me.lblApiKey.Location = New System.Drawing.Point(8, 160)
        Me.lblApiKey.Name = "lblApiKey"
        Me.lblApiKey.Size = New System.Drawing.Size(36, 13)
        Me.lblApiKey.TabIndex = 20
        Me.lblApiKey.Text = "Api Key"
        Me.lblApiKey.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(8, 136)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Api Key"
        Me.Label10.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Online Booking Url"
        Me.Label1.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 8
        Me.DmsTextBox7.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(120, 32)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "emailOptions"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 5
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox7.Vmc = 0
        '
        'dmsBtnTempl
        '
        Me.dmsBtnTempl.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnTempl.Appearance.Options.UseFont = True
        Me.dmsBtnTempl.DefaultButton = False
        Me.dmsBtnTempl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnTempl.Location = New System.Drawing.Point(496, 560)
        Me.dmsBtnTempl.Name = "dmsBtnTempl"
        Me.dmsBtnTempl.Size = New System.Drawing.Size(120, 23)
        Me.dmsBtnTempl.TabIndex = 24
        Me.dmsBtnTempl.Text = "Email Templates"
        Me.dmsBtnTempl.UseVisualStyleBackColor = False
        '
        'dmsBtnJangoReport
        '
        Me.dmsBtnJangoReport.DefaultButton = False
        Me.dmsBtnJangoReport.Enabled = False
        Me.dmsBtnJangoReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnJangoReport.Location = New System.Drawing.Point(440, 64)
        Me.dmsBtnJangoReport.Name = "dmsBtnJangoReport"
        Me.dmsBtnJangoReport.Size = New System.Drawing.Size(72, 24)
        Me.dmsBtnJangoReport.TabIndex = 14
        Me.dmsBtnJangoReport.Text = "Reports"
        Me.dmsBtnJangoReport.UseVisualStyleBackColor = False
        Me.dmsBtnJangoReport.Visible = False
        '
        'pnlSmsOptions
        '
        Me.pnlSmsOptions.Location = New System.Drawing.Point(608, 488)
        Me.pnlSmsOptions.Name = "pnlSmsOptions"
        Me.pnlSmsOptions.Size = New System.Drawing.Size(80, 24)
        Me.pnlSmsOptions.TabIndex = 33
        '
        'pnlMsgBody
        '
        Me.pnlMsgBody.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlMsgBody.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlMsgBody.Location = New System.Drawing.Point(488, 504)
        Me.pnlMsgBody.Name = "pnlMsgBody"
        Me.pnlMsgBody.Size = New System.Drawing.Size(56, 0)
        Me.pnlMsgBody.TabIndex = 14
        '
        'dmsTxtSmsBody
        '
        Me.dmsTxtSmsBody.Amc = 3
        Me.dmsTxtSmsBody.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.dmsTxtSmsBody.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.dmsTxtSmsBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtSmsBody.IsSage = False
        Me.dmsTxtSmsBody.Location = New System.Drawing.Point(104, 24)
        Me.dmsTxtSmsBody.MultiLine = True
        Me.dmsTxtSmsBody.MultiLineSeperator = "ý"
        Me.dmsTxtSmsBody.Name = "dmsTxtSmsBody"
        Me.dmsTxtSmsBody.Password = False
        Me.dmsTxtSmsBody.RecordName = "smsbody"
        Me.dmsTxtSmsBody.SelectionStart = 0
        Me.dmsTxtSmsBody.Size = New System.Drawing.Size(312, 72)
        Me.dmsTxtSmsBody.Svmc = 0
        Me.dmsTxtSmsBody.TabIndex = 15
        Me.dmsTxtSmsBody.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtSmsBody.Vmc = 0
        '
        'dmsBtnSmsPreview
        '
        Me.dmsBtnSmsPreview.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnSmsPreview.Appearance.Options.UseFont = True
        Me.dmsBtnSmsPreview.DefaultButton = False
        Me.dmsBtnSmsPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnSmsPreview.Location = New System.Drawing.Point(624, 560)
        Me.dmsBtnSmsPreview.Name = "dmsBtnSmsPreview"
        Me.dmsBtnSmsPreview.Size = New System.Drawing.Size(120, 23)
        Me.dmsBtnSmsPreview.TabIndex = 25
        Me.dmsBtnSmsPreview.Text = "SMS Preview"
        Me.dmsBtnSmsPreview.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(8, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(77, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Navigator Fields"
        Me.Label17.TextAlign = Nothing
        '
        'DmsButton4
        '
        Me.DmsButton4.DefaultButton = False
        Me.DmsButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton4.Location = New System.Drawing.Point(328, 104)
        Me.DmsButton4.Name = "DmsButton4"
        Me.DmsButton4.Size = New System.Drawing.Size(104, 23)
        Me.DmsButton4.TabIndex = 17
        Me.DmsButton4.Text = "Add To Msg"
        Me.DmsButton4.UseVisualStyleBackColor = False
        '
        'dmsCboSmsFields
        '
        Me.dmsCboSmsFields.Amc = 0
        Me.dmsCboSmsFields.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboSmsFields.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsCboSmsFields.Items.AddRange(New Object() {"Customer Name", "Vehicle Reg", "Vehicle Make/Model", "Reminder Type", "Staff Name", "Staff Email", "Online Booking URL", "Branch Telephone", "Branch Name"})
        Me.dmsCboSmsFields.Location = New System.Drawing.Point(104, 104)
        Me.dmsCboSmsFields.Name = "dmsCboSmsFields"
        Me.dmsCboSmsFields.RecordName = Nothing
        Me.dmsCboSmsFields.Size = New System.Drawing.Size(216, 21)
        Me.dmsCboSmsFields.Svmc = 0
        Me.dmsCboSmsFields.TabIndex = 16
        Me.dmsCboSmsFields.Vmc = 0
        '
        'Label18
        '
        Me.Label18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Appearance.Options.UseFont = True
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(64, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 13)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Body"
        Me.Label18.TextAlign = "MiddleRight"
        '
        'pnlAgencyOptions
        '
        Me.pnlAgencyOptions.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlAgencyOptions.Controls.Add(Me.dmsTxtAgencyFilename)
        Me.pnlAgencyOptions.Controls.Add(Me.Label19)
        Me.pnlAgencyOptions.Controls.Add(Me.dmsTxtAgencyUploadUrl)
        Me.pnlAgencyOptions.Controls.Add(Me.Label20)
        Me.pnlAgencyOptions.Enabled = False
        Me.pnlAgencyOptions.Location = New System.Drawing.Point(16, 24)
        Me.pnlAgencyOptions.Name = "pnlAgencyOptions"
        Me.pnlAgencyOptions.Size = New System.Drawing.Size(304, 96)
        Me.pnlAgencyOptions.TabIndex = 34
        '
        'dmsTxtAgencyFilename
        '
        Me.dmsTxtAgencyFilename.Amc = 2
        Me.dmsTxtAgencyFilename.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.dmsTxtAgencyFilename.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.dmsTxtAgencyFilename.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtAgencyFilename.IsSage = False
        Me.dmsTxtAgencyFilename.Location = New System.Drawing.Point(88, 48)
        Me.dmsTxtAgencyFilename.MultiLine = False
        Me.dmsTxtAgencyFilename.MultiLineSeperator = "ü"
        Me.dmsTxtAgencyFilename.Name = "dmsTxtAgencyFilename"
        Me.dmsTxtAgencyFilename.Password = False
        Me.dmsTxtAgencyFilename.RecordName = "agency"
        Me.dmsTxtAgencyFilename.SelectionStart = 0
        Me.dmsTxtAgencyFilename.Size = New System.Drawing.Size(208, 24)
        Me.dmsTxtAgencyFilename.Svmc = 0
        Me.dmsTxtAgencyFilename.TabIndex = 22
        Me.dmsTxtAgencyFilename.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtAgencyFilename.Vmc = 0
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(16, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Filename"
        Me.Label19.TextAlign = "MiddleLeft"
        '
        'dmsTxtAgencyUploadUrl
        '
        Me.dmsTxtAgencyUploadUrl.Amc = 1
        Me.dmsTxtAgencyUploadUrl.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.dmsTxtAgencyUploadUrl.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.dmsTxtAgencyUploadUrl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtAgencyUploadUrl.IsSage = False
        Me.dmsTxtAgencyUploadUrl.Location = New System.Drawing.Point(88, 16)
        Me.dmsTxtAgencyUploadUrl.MultiLine = False
        Me.dmsTxtAgencyUploadUrl.MultiLineSeperator = "ü"
        Me.dmsTxtAgencyUploadUrl.Name = "dmsTxtAgencyUploadUrl"
        Me.dmsTxtAgencyUploadUrl.Password = False
        Me.dmsTxtAgencyUploadUrl.RecordName = "agency"
        Me.dmsTxtAgencyUploadUrl.SelectionStart = 0
        Me.dmsTxtAgencyUploadUrl.Size = New System.Drawing.Size(208, 24)
        Me.dmsTxtAgencyUploadUrl.Svmc = 0
        Me.dmsTxtAgencyUploadUrl.TabIndex = 21
        Me.dmsTxtAgencyUploadUrl.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtAgencyUploadUrl.Vmc = 0
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(16, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(49, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Upload Url"
        Me.Label20.TextAlign = "MiddleLeft"
        '
        'dmsTblLetters
        '
        Me.dmsTblLetters.AllowManualSort = False
        Me.dmsTblLetters.AllowMultiSelect = False
        Me.dmsTblLetters.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTblLetters.Appearance.Options.UseFont = True
        Me.dmsTblLetters.Backcolor = System.Drawing.Color.Empty
        Me.dmsTblLetters.Checked = False
        Me.dmsTblLetters.Cols = 3
        Me.dmsTblLetters.ColumnAutoSize = True
        Me.dmsTblLetters.DmsDataControl = Nothing
        Me.dmsTblLetters.Location = New System.Drawing.Point(16, 40)
        Me.dmsTblLetters.Name = "dmsTblLetters"
        Me.dmsTblLetters.NoRefresh = False
        Me.dmsTblLetters.Size = New System.Drawing.Size(424, 80)
        Me.dmsTblLetters.TabIndex = 18
        Me.dmsTblLetters.TableStyle = DorleVo.DmsTable.Style.Grid
        Me.dmsTblLetters.TabStop = False
        '
        'dmsBtnAddDoc
        '
        Me.dmsBtnAddDoc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnAddDoc.Appearance.Options.UseFont = True
        Me.dmsBtnAddDoc.DefaultButton = False
        Me.dmsBtnAddDoc.Enabled = False
        Me.dmsBtnAddDoc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnAddDoc.Location = New System.Drawing.Point(456, 72)
        Me.dmsBtnAddDoc.Name = "dmsBtnAddDoc"
        Me.dmsBtnAddDoc.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnAddDoc.TabIndex = 20
        Me.dmsBtnAddDoc.Text = "Add"
        Me.dmsBtnAddDoc.UseVisualStyleBackColor = False
        Me.dmsBtnAddDoc.Visible = False
        '
        'DmsButton5
        '
        Me.DmsButton5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton5.Appearance.Options.UseFont = True
        Me.DmsButton5.DefaultButton = False
        Me.DmsButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton5.Location = New System.Drawing.Point(456, 40)
        Me.DmsButton5.Name = "DmsButton5"
        Me.DmsButton5.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton5.TabIndex = 19
        Me.DmsButton5.Text = "Choose"
        Me.DmsButton5.UseVisualStyleBackColor = False
        '
        'pnlLead
        '
        Me.pnlLead.BackColor = System.Drawing.Color.Blue
        Me.pnlLead.Location = New System.Drawing.Point(680, 712)
        Me.pnlLead.Name = "pnlLead"
        Me.pnlLead.Size = New System.Drawing.Size(84, 25)
        Me.pnlLead.TabIndex = 41
        Me.pnlLead.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.pnlMainSettingsTitle)
        Me.GroupBox1.Controls.Add(Me.pnlInput)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.lvwStreams)
        Me.GroupBox1.Controls.Add(Me.DmsButton3)
        Me.GroupBox1.Controls.Add(Me.DmsButton2)
        Me.GroupBox1.Controls.Add(Me.DmsButton1)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 256)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Main Settings"
        '
        'Label12
        '
        Me.Label12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label12.Appearance.Options.UseFont = True
        Me.Label12.Appearance.Options.UseForeColor = False
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(8, 224)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(372, 15)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "NB: This is a global setting, and is set for every branch on the system."
        Me.Label12.TextAlign = Nothing
        '
        'pnlMainSettingsTitle
        '
        Me.pnlMainSettingsTitle.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.pnlMainSettingsTitle.BackColor = System.Drawing.Color.DarkBlue
        Me.pnlMainSettingsTitle.Controls.Add(Me.lblMainTitle)
        Me.pnlMainSettingsTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlMainSettingsTitle.Name = "pnlMainSettingsTitle"
        Me.pnlMainSettingsTitle.Size = New System.Drawing.Size(544, 32)
        Me.pnlMainSettingsTitle.TabIndex = 43
        '
        'lblMainTitle
        '
        Me.lblMainTitle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainTitle.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblMainTitle.Appearance.Options.UseFont = True
        Me.lblMainTitle.Appearance.Options.UseForeColor = True
        Me.lblMainTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMainTitle.ImageAlign = Nothing
        Me.lblMainTitle.Location = New System.Drawing.Point(2, 2)
        Me.lblMainTitle.Name = "lblMainTitle"
        Me.lblMainTitle.Size = New System.Drawing.Size(102, 18)
        Me.lblMainTitle.TabIndex = 30
        Me.lblMainTitle.Text = "Main Settings"
        Me.lblMainTitle.TextAlign = "MiddleLeft"
        '
        'pnlInput
        '
        Me.pnlInput.BackColor = System.Drawing.Color.White
        Me.pnlInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInput.Controls.Add(Me.txtInputLead)
        Me.pnlInput.Location = New System.Drawing.Point(72, 160)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(368, 20)
        Me.pnlInput.TabIndex = 42
        Me.pnlInput.Visible = False
        '
        'txtInputLead
        '
        Me.txtInputLead.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtInputLead.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInputLead.Location = New System.Drawing.Point(2, 2)
        Me.txtInputLead.Name = "txtInputLead"
        Me.txtInputLead.Size = New System.Drawing.Size(357, 21)
        Me.txtInputLead.TabIndex = 6
        Me.txtInputLead.TabStop = False
        Me.txtInputLead.Text = "4"
        '
        'lblBranch
        '
        Me.lblBranch.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.lblBranch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBranch.Appearance.Options.UseFont = True
        Me.lblBranch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBranch.ImageAlign = Nothing
        Me.lblBranch.Location = New System.Drawing.Point(528, 704)
        Me.lblBranch.Name = "lblBranch"
        Me.lblBranch.Size = New System.Drawing.Size(98, 18)
        Me.lblBranch.TabIndex = 44
        Me.lblBranch.Text = "For Branch 1"
        Me.lblBranch.TextAlign = "MiddleRight"
        Me.lblBranch.Visible = False
        '
        'DmsButton7
        '
        Me.DmsButton7.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.DmsButton7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton7.Appearance.Options.UseFont = True
        Me.DmsButton7.DefaultButton = False
        Me.DmsButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton7.Location = New System.Drawing.Point(752, 560)
        Me.DmsButton7.Name = "DmsButton7"
        Me.DmsButton7.Size = New System.Drawing.Size(120, 23)
        Me.DmsButton7.TabIndex = 26
        Me.DmsButton7.Text = "Manage ""Black-List"""
        Me.DmsButton7.UseVisualStyleBackColor = False
        '
        'gbLetters
        '
        Me.gbLetters.Controls.Add(Me.Label9)
        Me.gbLetters.Controls.Add(Me.dmsTblLetters)
        Me.gbLetters.Controls.Add(Me.dmsBtnAddDoc)
        Me.gbLetters.Controls.Add(Me.DmsButton5)
        Me.gbLetters.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbLetters.Location = New System.Drawing.Point(8, 424)
        Me.gbLetters.Name = "gbLetters"
        Me.gbLetters.Size = New System.Drawing.Size(544, 128)
        Me.gbLetters.TabIndex = 43
        Me.gbLetters.TabStop = False
        Me.gbLetters.Text = "Letters"
        '
        'gbSms
        '
        Me.gbSms.Controls.Add(Me.Label17)
        Me.gbSms.Controls.Add(Me.dmsCboSmsFields)
        Me.gbSms.Controls.Add(Me.DmsButton4)
        Me.gbSms.Controls.Add(Me.Label18)
        Me.gbSms.Controls.Add(Me.dmsTxtSmsBody)
        Me.gbSms.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSms.Location = New System.Drawing.Point(560, 272)
        Me.gbSms.Name = "gbSms"
        Me.gbSms.Size = New System.Drawing.Size(440, 144)
        Me.gbSms.TabIndex = 44
        Me.gbSms.TabStop = False
        Me.gbSms.Text = "SMS"
        '
        'gbEmail
        '
        Me.gbEmail.Controls.Add(Me.pnlEmailOpts)
        Me.gbEmail.Controls.Add(Me.dmsBtnJangoReport)
        Me.gbEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbEmail.Location = New System.Drawing.Point(8, 272)
        Me.gbEmail.Name = "gbEmail"
        Me.gbEmail.Size = New System.Drawing.Size(544, 144)
        Me.gbEmail.TabIndex = 45
        Me.gbEmail.TabStop = False
        Me.gbEmail.Text = "Email"
        '
        'gbAgency
        '
        Me.gbAgency.Controls.Add(Me.DmsButton6)
        Me.gbAgency.Controls.Add(Me.pnlAgencyOptions)
        Me.gbAgency.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAgency.Location = New System.Drawing.Point(560, 424)
        Me.gbAgency.Name = "gbAgency"
        Me.gbAgency.Size = New System.Drawing.Size(440, 128)
        Me.gbAgency.TabIndex = 46
        Me.gbAgency.TabStop = False
        Me.gbAgency.Text = "Agency Settings [Not Currently Used]"
        '
        'DmsButton6
        '
        Me.DmsButton6.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.DmsButton6.DefaultButton = False
        Me.DmsButton6.Enabled = False
        Me.DmsButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton6.Location = New System.Drawing.Point(328, 24)
        Me.DmsButton6.Name = "DmsButton6"
        Me.DmsButton6.Size = New System.Drawing.Size(104, 23)
        Me.DmsButton6.TabIndex = 23
        Me.DmsButton6.Text = "Test Settings"
        Me.DmsButton6.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(8, 64)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(87, 13)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Department Name"
        Me.Label21.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.lblApiKey)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(560, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(440, 256)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Shared Fields"
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 2
        Me.DmsTextBox9.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(120, 96)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "contact"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 7
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox9.Vmc = 0
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 1
        Me.DmsTextBox8.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(120, 64)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "contact"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 6
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox8.Vmc = 0
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(8, 96)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(91, 13)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Contact Telephone"
        Me.Label22.TextAlign = Nothing
        '
        'DmsButton8
        '
        Me.DmsButton8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton8.Appearance.Options.UseFont = True
        Me.DmsButton8.DefaultButton = False
        Me.DmsButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton8.Location = New System.Drawing.Point(368, 560)
        Me.DmsButton8.Name = "DmsButton8"
        Me.DmsButton8.Size = New System.Drawing.Size(120, 23)
        Me.DmsButton8.TabIndex = 48
        Me.DmsButton8.Text = "Test Interface"
        Me.DmsButton8.UseVisualStyleBackColor = False
        '
        'frmMimetoConfig
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(1008, 594)
        Me.Controls.Add(Me.DmsButton8)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.gbSms)
        Me.Controls.Add(Me.gbAgency)
        Me.Controls.Add(Me.gbEmail)
        Me.Controls.Add(Me.gbLetters)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.picCtmServiceMOT)
        Me.Controls.Add(Me.picCtmMOT)
        Me.Controls.Add(Me.picCtmService)
        Me.Controls.Add(Me.btnSelectMOTLetter)
        Me.Controls.Add(Me.btnSelectBothLetters)
        Me.Controls.Add(Me.btnSelectServiceLetter)
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblBranch)
        Me.Controls.Add(Me.pnlLead)
        Me.Controls.Add(Me.DmsButton7)
        Me.Controls.Add(Me.dmsBtnTempl)
        Me.Controls.Add(Me.dmsBtnSmsPreview)
        Me.Controls.Add(Me.pnlMsgBody)
        Me.Controls.Add(Me.pnlSmsOptions)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMimetoConfig"
        Me.Text = "Aftersales Contact Management Configuration"
        Me.Controls.SetChildIndex(Me.pnlSmsOptions, 0)
        Me.Controls.SetChildIndex(Me.pnlMsgBody, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnSmsPreview, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnTempl, 0)
        Me.Controls.SetChildIndex(Me.DmsButton7, 0)
        Me.Controls.SetChildIndex(Me.pnlLead, 0)
        Me.Controls.SetChildIndex(Me.lblBranch, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.Controls.SetChildIndex(Me.btnSelectServiceLetter, 0)
        Me.Controls.SetChildIndex(Me.btnSelectBothLetters, 0)
        Me.Controls.SetChildIndex(Me.btnSelectMOTLetter, 0)
        Me.Controls.SetChildIndex(Me.picCtmService, 0)
        Me.Controls.SetChildIndex(Me.picCtmMOT, 0)
        Me.Controls.SetChildIndex(Me.picCtmServiceMOT, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.gbLetters, 0)
        Me.Controls.SetChildIndex(Me.gbEmail, 0)
        Me.Controls.SetChildIndex(Me.gbAgency, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.gbSms, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsButton8, 0)
        CType(Me.picCtmService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCtmMOT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCtmServiceMOT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEmailOpts.ResumeLayout(False)
        Me.pnlEmailOpts.PerformLayout()
        CType(Me.dmsChkReceipt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmsChkOpenTrak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmsChkClickTrak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAgencyOptions.ResumeLayout(False)
        Me.pnlAgencyOptions.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlMainSettingsTitle.ResumeLayout(False)
        Me.pnlMainSettingsTitle.PerformLayout()
        Me.pnlInput.ResumeLayout(False)
        Me.pnlInput.PerformLayout()
        Me.gbLetters.ResumeLayout(False)
        Me.gbLetters.PerformLayout()
        Me.gbSms.ResumeLayout(False)
        Me.gbSms.PerformLayout()
        Me.gbEmail.ResumeLayout(False)
        Me.gbAgency.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents btnSelectServiceLetter As DorleVo.DmsButton
    Friend WithEvents btnSelectBothLetters As DorleVo.DmsButton
    Friend WithEvents btnSelectMOTLetter As DorleVo.DmsButton
    Friend WithEvents picCtmService As System.Windows.Forms.PictureBox
    Friend WithEvents picCtmMOT As System.Windows.Forms.PictureBox
    Friend WithEvents picCtmServiceMOT As System.Windows.Forms.PictureBox
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents lvwStreams As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents pnlEmailOpts As System.Windows.Forms.Panel
    Friend WithEvents dmsBtnTempl As DorleVo.DmsButton
    Friend WithEvents dmsBtnJangoReport As DorleVo.DmsButton
    Friend WithEvents dmsTxtReplyTo As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtBCC As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtCC As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents dmsChkReceipt As DorleVo.DmsCheckBox
    Friend WithEvents dmsCboPriority As DorleVo.DmsComboBox
    Friend WithEvents dmsChkOpenTrak As DorleVo.DmsCheckBox
    Friend WithEvents dmsChkClickTrak As DorleVo.DmsCheckBox
    Friend WithEvents pnlSmsOptions As System.Windows.Forms.Panel
    Friend WithEvents dmsBtnSmsPreview As DorleVo.DmsButton
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsButton4 As DorleVo.DmsButton
    Friend WithEvents dmsCboSmsFields As DorleVo.DmsComboBox
    Friend WithEvents dmsTxtSmsBody As DorleVo.DmsTextBox
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents pnlAgencyOptions As System.Windows.Forms.Panel
    Friend WithEvents dmsTxtAgencyFilename As DorleVo.DmsTextBox
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtAgencyUploadUrl As DorleVo.DmsTextBox
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents dmsTblLetters As DorleVo.DmsTable
    Friend WithEvents dmsBtnAddDoc As DorleVo.DmsButton
    Friend WithEvents DmsButton5 As DorleVo.DmsButton
    Friend WithEvents pnlLead As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsButton6 As DorleVo.DmsButton
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents txtInputLead As System.Windows.Forms.TextBox
    Friend WithEvents pnlMainSettingsTitle As System.Windows.Forms.Panel
    Friend WithEvents lblMainTitle As DorleVo.DmsLabel
    Friend WithEvents pnlMsgBody As System.Windows.Forms.Panel
    Friend WithEvents gbLetters As System.Windows.Forms.GroupBox
    Friend WithEvents gbSms As System.Windows.Forms.GroupBox
    Friend WithEvents gbEmail As System.Windows.Forms.GroupBox
    Friend WithEvents gbAgency As System.Windows.Forms.GroupBox
    Friend WithEvents lblBranch As DorleVo.DmsLabel
    Friend WithEvents DmsButton7 As DorleVo.DmsButton
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents lblApiKey As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton8 As DorleVo.DmsButton
End Class
