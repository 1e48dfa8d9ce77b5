Imports DorleVo

Partial Class frmServiceFollowUpConfig
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As DorleVo.DmsLabel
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
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents txtInputLead As System.Windows.Forms.TextBox
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents lvwStreams As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmServiceFollowUpConfig))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Email", "5"}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Text Message", "7"}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Telephone", "7"}, -1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Letter", "7"}, -1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Agency", "0"}, -1)
        Me.Label1 = New DorleVo.DmsLabel
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.Label2 = New DorleVo.DmsLabel
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.Label3 = New DorleVo.DmsLabel
        Me.Label4 = New DorleVo.DmsLabel
        Me.DmsLookup1 = New DorleVo.DmsLookup
        Me.btnClose = New DorleVo.DmsButton
        Me.Label5 = New DorleVo.DmsLabel
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.DmsTextBox5 = New DorleVo.DmsTextBox
        Me.Label6 = New DorleVo.DmsLabel
        Me.DmsTextBox6 = New DorleVo.DmsTextBox
        Me.Label7 = New DorleVo.DmsLabel
        Me.btnSelectServiceLetter = New DorleVo.DmsButton
        Me.btnSelectBothLetters = New DorleVo.DmsButton
        Me.btnSelectMOTLetter = New DorleVo.DmsButton
        Me.picCtmService = New System.Windows.Forms.PictureBox
        Me.picCtmMOT = New System.Windows.Forms.PictureBox
        Me.picCtmServiceMOT = New System.Windows.Forms.PictureBox
        Me.DmsButton3 = New DorleVo.DmsButton
        Me.pnlInput = New System.Windows.Forms.Panel
        Me.txtInputLead = New System.Windows.Forms.TextBox
        Me.DmsButton2 = New DorleVo.DmsButton
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.Label10 = New DorleVo.DmsLabel
        Me.Label11 = New DorleVo.DmsLabel
        Me.lvwStreams = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.Label8 = New DorleVo.DmsLabel
        Me.Label9 = New DorleVo.DmsLabel
        CType(Me.picCtmService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCtmMOT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCtmServiceMOT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 498)
        Me.StatusBar1.Size = New System.Drawing.Size(544, 24)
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Lead Time (Days)"
        Me.Label1.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(104, 40)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Data"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 0
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(344, 40)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Data"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 1
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(192, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Secondary Follow Up (Days)"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(344, 72)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Data"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 2
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox3.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(224, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "MOT PreDate (Days)"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Default Contact"
        Me.Label4.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 4
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = New String() {"Letter", "Telephone"}
        Me.DmsLookup1.DmsRecordName = "Data"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(104, 104)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(320, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 3
        Me.DmsLookup1.Value = New String() {"1", "2"}
        Me.DmsLookup1.Vmc = 0
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DefaultButton = True
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(408, 464)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 360)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Service Letter"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 6
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(120, 360)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Data"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(280, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 8
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 7
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(120, 392)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Data"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(280, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 10
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox5.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(8, 392)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "MOT Letter"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 8
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(120, 424)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Data"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(280, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 12
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox6.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 424)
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
        Me.btnSelectServiceLetter.Location = New System.Drawing.Point(408, 360)
        Me.btnSelectServiceLetter.Name = "btnSelectServiceLetter"
        Me.btnSelectServiceLetter.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectServiceLetter.TabIndex = 9
        Me.btnSelectServiceLetter.Text = "Select"
        Me.btnSelectServiceLetter.UseVisualStyleBackColor = False
        '
        'btnSelectBothLetters
        '
        Me.btnSelectBothLetters.DefaultButton = False
        Me.btnSelectBothLetters.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectBothLetters.Location = New System.Drawing.Point(408, 424)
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
        Me.btnSelectMOTLetter.Location = New System.Drawing.Point(408, 392)
        Me.btnSelectMOTLetter.Name = "btnSelectMOTLetter"
        Me.btnSelectMOTLetter.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectMOTLetter.TabIndex = 11
        Me.btnSelectMOTLetter.Text = "Select"
        Me.btnSelectMOTLetter.UseVisualStyleBackColor = False
        '
        'picCtmService
        '
        Me.picCtmService.Image = CType(resources.GetObject("picCtmService.Image"), System.Drawing.Image)
        Me.picCtmService.Location = New System.Drawing.Point(496, 352)
        Me.picCtmService.Name = "picCtmService"
        Me.picCtmService.Size = New System.Drawing.Size(32, 32)
        Me.picCtmService.TabIndex = 19
        Me.picCtmService.TabStop = False
        Me.picCtmService.Visible = False
        '
        'picCtmMOT
        '
        Me.picCtmMOT.Image = CType(resources.GetObject("picCtmMOT.Image"), System.Drawing.Image)
        Me.picCtmMOT.Location = New System.Drawing.Point(496, 384)
        Me.picCtmMOT.Name = "picCtmMOT"
        Me.picCtmMOT.Size = New System.Drawing.Size(32, 32)
        Me.picCtmMOT.TabIndex = 20
        Me.picCtmMOT.TabStop = False
        Me.picCtmMOT.Visible = False
        '
        'picCtmServiceMOT
        '
        Me.picCtmServiceMOT.Image = CType(resources.GetObject("picCtmServiceMOT.Image"), System.Drawing.Image)
        Me.picCtmServiceMOT.Location = New System.Drawing.Point(496, 416)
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
        Me.DmsButton3.Location = New System.Drawing.Point(408, 256)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton3.TabIndex = 7
        Me.DmsButton3.Text = "Edit"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'pnlInput
        '
        Me.pnlInput.BackColor = System.Drawing.Color.White
        Me.pnlInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInput.Controls.Add(Me.txtInputLead)
        Me.pnlInput.Location = New System.Drawing.Point(168, 224)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(96, 20)
        Me.pnlInput.TabIndex = 27
        Me.pnlInput.Visible = False
        '
        'txtInputLead
        '
        Me.txtInputLead.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInputLead.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInputLead.Location = New System.Drawing.Point(2, 2)
        Me.txtInputLead.Name = "txtInputLead"
        Me.txtInputLead.Size = New System.Drawing.Size(85, 13)
        Me.txtInputLead.TabIndex = 6
        Me.txtInputLead.Text = "4"
        '
        'DmsButton2
        '
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(408, 192)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 5
        Me.DmsButton2.Text = "Move Down"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(408, 224)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 6
        Me.DmsButton1.Text = "Move Up"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Appearance.Options.UseFont = True
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(152, 160)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(296, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "(unchecked items will be skipped during the follow up process)"
        Me.Label10.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Appearance.Options.UseFont = True
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(8, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(151, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Contact Streams && Priority "
        Me.Label11.TextAlign = Nothing
        '
        'lvwStreams
        '
        Me.lvwStreams.CheckBoxes = True
        Me.lvwStreams.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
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
        Me.lvwStreams.Location = New System.Drawing.Point(8, 184)
        Me.lvwStreams.MultiSelect = False
        Me.lvwStreams.Name = "lvwStreams"
        Me.lvwStreams.Size = New System.Drawing.Size(392, 112)
        Me.lvwStreams.TabIndex = 4
        Me.lvwStreams.UseCompatibleStateImageBehavior = False
        Me.lvwStreams.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Contact Method"
        Me.ColumnHeader1.Width = 129
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Lead Time (days from previous follow up activity)"
        Me.ColumnHeader2.Width = 253
        '
        'Label8
        '
        Me.Label8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Appearance.Options.UseFont = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 13)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Initial Triggers"
        Me.Label8.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Appearance.Options.UseFont = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(8, 336)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 13)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Document Templates"
        Me.Label9.TextAlign = Nothing
        '
        'frmServiceFollowUpConfig
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(544, 522)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DmsButton3)
        Me.Controls.Add(Me.pnlInput)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lvwStreams)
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
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmServiceFollowUpConfig"
        Me.Text = "Service Follow Up Configuration"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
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
        Me.Controls.SetChildIndex(Me.lvwStreams, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.pnlInput, 0)
        Me.Controls.SetChildIndex(Me.DmsButton3, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        CType(Me.picCtmService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCtmMOT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCtmServiceMOT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput.ResumeLayout(False)
        Me.pnlInput.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
