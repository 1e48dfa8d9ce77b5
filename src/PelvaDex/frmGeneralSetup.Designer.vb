<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGeneralSetup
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGeneralSetup))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.tabAuthorityNumbers = New DevExpress.XtraTab.XtraTabPage()
        Me.txtDiscount30 = New DorleVo.DmsTextBox()
        Me.lblDiscount30 = New System.Windows.Forms.Label()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.Label42 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label41 = New DorleVo.DmsLabel()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label40 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabPasswordRules = New DevExpress.XtraTab.XtraTabPage()
        Me.ttHelp = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblMinPasswordLength = New DorleVo.DmsLabel()
        Me.cbSpecialChar = New DorleVo.DmsCheckBox()
        Me.cbLowerChar = New DorleVo.DmsCheckBox()
        Me.cbUpperChar = New DorleVo.DmsCheckBox()
        Me.cbMSAuth = New DorleVo.DmsCheckBox()
        Me.lblChangeDays = New DorleVo.DmsLabel()
        Me.lblInvalidEntries = New DorleVo.DmsLabel()
        Me.lblHistoricalDays = New DorleVo.DmsLabel()
        Me.txtPasswordLength = New DorleVo.DmsTextBox()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.txtChangeDays = New DorleVo.DmsTextBox()
        Me.txtHistoricalDays = New DorleVo.DmsTextBox()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.tabAuthorityNumbers.SuspendLayout()
        Me.tabPasswordRules.SuspendLayout()
        CType(Me.cbSpecialChar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbLowerChar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbUpperChar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbMSAuth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage2
        Me.TabControl1.Size = New System.Drawing.Size(737, 734)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabAuthorityNumbers, Me.TabPage2, Me.tabPasswordRules})
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DmsTextBox10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(731, 706)
        Me.TabPage2.Text = "Accounting Setup"
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 1
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(183, 24)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "CyroniaWriteOff"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 17
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(23, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Max Gan Write Off %"
        Me.Label11.TextAlign = Nothing
        '
        'tabAuthorityNumbers
        '
        Me.tabAuthorityNumbers.Controls.Add(Me.txtDiscount30)
        Me.tabAuthorityNumbers.Controls.Add(Me.lblDiscount30)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox18)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsLabel1)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox16)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label14)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox13)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label13)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox12)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label12)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox11)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label9)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox17)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label42)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox15)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label41)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox14)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label40)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox9)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label10)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox8)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox7)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox6)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox5)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox4)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox3)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox2)
        Me.tabAuthorityNumbers.Controls.Add(Me.DmsTextBox1)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label8)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label7)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label6)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label5)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label4)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label3)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label2)
        Me.tabAuthorityNumbers.Controls.Add(Me.Label1)
        Me.tabAuthorityNumbers.Name = "tabAuthorityNumbers"
        Me.tabAuthorityNumbers.Size = New System.Drawing.Size(731, 706)
        Me.tabAuthorityNumbers.Text = "Authority Nos"
        '
        'txtDiscount30
        '
        Me.txtDiscount30.AIPrompt = ""
        Me.txtDiscount30.Amc = 30
        Me.txtDiscount30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDiscount30.DmsDataControl = Nothing
        Me.txtDiscount30.HintText = ""
        Me.txtDiscount30.IsModified = False
        Me.txtDiscount30.IsSage = False
        Me.txtDiscount30.Location = New System.Drawing.Point(305, 609)
        Me.txtDiscount30.MultiLine = False
        Me.txtDiscount30.MultiLineSeperator = "ü"
        Me.txtDiscount30.Name = "txtDiscount30"
        Me.txtDiscount30.Password = False
        Me.txtDiscount30.ReadOnly = False
        Me.txtDiscount30.RecordName = "Keywords"
        Me.txtDiscount30.SelectionStart = 0
        Me.txtDiscount30.Size = New System.Drawing.Size(144, 26)
        Me.txtDiscount30.Svmc = 0
        Me.txtDiscount30.TabIndex = 34
        Me.txtDiscount30.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtDiscount30.Vmc = 0
        Me.txtDiscount30.WordWrap = False
        '
        'lblDiscount30
        '
        Me.lblDiscount30.AutoSize = True
        Me.lblDiscount30.Location = New System.Drawing.Point(23, 609)
        Me.lblDiscount30.Name = "lblDiscount30"
        Me.lblDiscount30.Size = New System.Drawing.Size(147, 13)
        Me.lblDiscount30.TabIndex = 33
        Me.lblDiscount30.Text = "Discount - Sales/Product (30)"
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 27
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(305, 433)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "Keywords"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 32
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox18.Vmc = 0
        Me.DmsTextBox18.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(23, 436)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(254, 13)
        Me.DmsLabel1.TabIndex = 31
        Me.DmsLabel1.Text = "Workshop - Allow invoicing with no technician clocked"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 2
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(305, 573)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "Keywords2"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 16
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox16.Vmc = 0
        Me.DmsTextBox16.WordWrap = False
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(23, 576)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(240, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Hire - Accept Transferred Vehicle (Branch specific)"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 1
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(305, 538)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "Keywords2"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 15
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox13.Vmc = 0
        Me.DmsTextBox13.WordWrap = False
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(23, 541)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(188, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Hire - Transfer Vehicle (Branch specific)"
        Me.Label13.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 26
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(305, 503)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "Keywords"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 14
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox12.Vmc = 0
        Me.DmsTextBox12.WordWrap = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(23, 506)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(225, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Hire - Book out vehicle to a suspended account"
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 25
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(305, 468)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "Keywords"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 13
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox11.Vmc = 0
        Me.DmsTextBox11.WordWrap = False
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(23, 471)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(246, 13)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Hire - Book out vehicle to a account over credit limit"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 24
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(305, 398)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "Keywords"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 12
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox17.Vmc = 0
        Me.DmsTextBox17.WordWrap = False
        '
        'Label42
        '
        Me.Label42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label42.ImageAlign = Nothing
        Me.Label42.Location = New System.Drawing.Point(23, 401)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(276, 13)
        Me.Label42.TabIndex = 22
        Me.Label42.Text = "Workshop - Allow update of scheduled time on a job line"
        Me.Label42.TextAlign = Nothing
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 21
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(305, 363)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "Keywords"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 11
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox15.Vmc = 0
        Me.DmsTextBox15.WordWrap = False
        '
        'Label41
        '
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label41.ImageAlign = Nothing
        Me.Label41.Location = New System.Drawing.Point(23, 366)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(176, 13)
        Me.Label41.TabIndex = 20
        Me.Label41.Text = "Vehicles - Allow change of close date"
        Me.Label41.TextAlign = Nothing
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 23
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(305, 328)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "Keywords"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 10
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox14.Vmc = 0
        Me.DmsTextBox14.WordWrap = False
        '
        'Label40
        '
        Me.Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label40.ImageAlign = Nothing
        Me.Label40.Location = New System.Drawing.Point(23, 331)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(217, 13)
        Me.Label40.TabIndex = 18
        Me.Label40.Text = "Authorise Technician Non Productive Clocking"
        Me.Label40.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 22
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(305, 293)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "Keywords"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 9
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(23, 296)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "PL Cyronia Write Off Override"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 20
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(305, 258)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "Keywords"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 8
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 14
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(305, 223)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Keywords"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 7
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 12
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(305, 188)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Keywords"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 6
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 10
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(305, 153)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Keywords"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 5
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 9
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(305, 118)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Keywords"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 4
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 8
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(305, 83)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Keywords"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(305, 48)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Keywords"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(305, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Keywords"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(144, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(23, 261)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(184, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Vehicles - Allow Nominal Date Override"
        Me.Label8.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(23, 226)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(148, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Nominal Control Code Override"
        Me.Label7.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(23, 191)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Nominal Back Posting"
        Me.Label6.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(23, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Cancel Job Card"
        Me.Label5.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(23, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Parts Credit without Invoice Ref"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(23, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Re-Open Job"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(23, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Override Minimum Parts Deposit"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(23, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "General Credits"
        Me.Label1.TextAlign = Nothing
        '
        'tabPasswordRules
        '
        Me.tabPasswordRules.Controls.Add(Me.txtHistoricalDays)
        Me.tabPasswordRules.Controls.Add(Me.txtChangeDays)
        Me.tabPasswordRules.Controls.Add(Me.DmsTextBox19)
        Me.tabPasswordRules.Controls.Add(Me.txtPasswordLength)
        Me.tabPasswordRules.Controls.Add(Me.cbMSAuth)
        Me.tabPasswordRules.Controls.Add(Me.lblChangeDays)
        Me.tabPasswordRules.Controls.Add(Me.lblInvalidEntries)
        Me.tabPasswordRules.Controls.Add(Me.lblHistoricalDays)
        Me.tabPasswordRules.Controls.Add(Me.cbSpecialChar)
        Me.tabPasswordRules.Controls.Add(Me.cbLowerChar)
        Me.tabPasswordRules.Controls.Add(Me.cbUpperChar)
        Me.tabPasswordRules.Controls.Add(Me.lblMinPasswordLength)
        Me.tabPasswordRules.Name = "tabPasswordRules"
        Me.tabPasswordRules.PageVisible = False
        Me.tabPasswordRules.Size = New System.Drawing.Size(731, 706)
        Me.tabPasswordRules.Text = "Password Rules"
        '
        'lblMinPasswordLength
        '
        Me.lblMinPasswordLength.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinPasswordLength.Appearance.Options.UseFont = True
        Me.lblMinPasswordLength.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMinPasswordLength.ImageAlign = Nothing
        Me.lblMinPasswordLength.Location = New System.Drawing.Point(20, 30)
        Me.lblMinPasswordLength.Name = "lblMinPasswordLength"
        Me.lblMinPasswordLength.Size = New System.Drawing.Size(102, 13)
        Me.lblMinPasswordLength.TabIndex = 7
        Me.lblMinPasswordLength.Text = "Min Password Length"
        Me.lblMinPasswordLength.TextAlign = "MiddleRight"
        '
        'cbSpecialChar
        '
        Me.cbSpecialChar.Amc = 4
        Me.cbSpecialChar.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbSpecialChar.DmsDataControl = Nothing
        Me.cbSpecialChar.enabled = True
        Me.cbSpecialChar.FlatStyle = "Flat"
        Me.cbSpecialChar.Location = New System.Drawing.Point(18, 120)
        Me.cbSpecialChar.Name = "cbSpecialChar"
        Me.cbSpecialChar.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpecialChar.Properties.Appearance.Options.UseFont = True
        Me.cbSpecialChar.Properties.Appearance.Options.UseTextOptions = True
        Me.cbSpecialChar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbSpecialChar.Properties.Caption = "Require special char (!""£$%^&*() )"
        Me.cbSpecialChar.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbSpecialChar.RecordName = "PassCheck"
        Me.cbSpecialChar.Size = New System.Drawing.Size(308, 19)
        Me.cbSpecialChar.Svmc = 0
        Me.cbSpecialChar.TabIndex = 12
        Me.cbSpecialChar.TextAlign = DevExpress.Utils.HorzAlignment.Near
        Me.cbSpecialChar.TextImageRelation = Nothing
        Me.cbSpecialChar.UseVisualStyleBackColor = False
        Me.cbSpecialChar.Vmc = 0
        '
        'cbLowerChar
        '
        Me.cbLowerChar.Amc = 3
        Me.cbLowerChar.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbLowerChar.DmsDataControl = Nothing
        Me.cbLowerChar.enabled = True
        Me.cbLowerChar.FlatStyle = "Flat"
        Me.cbLowerChar.Location = New System.Drawing.Point(18, 90)
        Me.cbLowerChar.Name = "cbLowerChar"
        Me.cbLowerChar.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLowerChar.Properties.Appearance.Options.UseFont = True
        Me.cbLowerChar.Properties.Appearance.Options.UseTextOptions = True
        Me.cbLowerChar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbLowerChar.Properties.Caption = "Require Lower Case Char"
        Me.cbLowerChar.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbLowerChar.RecordName = "PassCheck"
        Me.cbLowerChar.Size = New System.Drawing.Size(308, 19)
        Me.cbLowerChar.Svmc = 0
        Me.cbLowerChar.TabIndex = 11
        Me.cbLowerChar.TextAlign = DevExpress.Utils.HorzAlignment.Near
        Me.cbLowerChar.TextImageRelation = Nothing
        Me.cbLowerChar.UseVisualStyleBackColor = False
        Me.cbLowerChar.Vmc = 0
        '
        'cbUpperChar
        '
        Me.cbUpperChar.Amc = 2
        Me.cbUpperChar.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbUpperChar.DmsDataControl = Nothing
        Me.cbUpperChar.enabled = True
        Me.cbUpperChar.FlatStyle = "Flat"
        Me.cbUpperChar.Location = New System.Drawing.Point(18, 60)
        Me.cbUpperChar.Name = "cbUpperChar"
        Me.cbUpperChar.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUpperChar.Properties.Appearance.Options.UseFont = True
        Me.cbUpperChar.Properties.Appearance.Options.UseTextOptions = True
        Me.cbUpperChar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbUpperChar.Properties.Caption = "Require Upper Case Char"
        Me.cbUpperChar.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbUpperChar.RecordName = "PassCheck"
        Me.cbUpperChar.Size = New System.Drawing.Size(308, 19)
        Me.cbUpperChar.Svmc = 0
        Me.cbUpperChar.TabIndex = 10
        Me.cbUpperChar.TextAlign = DevExpress.Utils.HorzAlignment.Near
        Me.cbUpperChar.TextImageRelation = Nothing
        Me.cbUpperChar.UseVisualStyleBackColor = False
        Me.cbUpperChar.Vmc = 0
        '
        'cbMSAuth
        '
        Me.cbMSAuth.Amc = 1
        Me.cbMSAuth.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbMSAuth.DmsDataControl = Nothing
        Me.cbMSAuth.enabled = True
        Me.cbMSAuth.FlatStyle = "Flat"
        Me.cbMSAuth.Location = New System.Drawing.Point(18, 322)
        Me.cbMSAuth.Name = "cbMSAuth"
        Me.cbMSAuth.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMSAuth.Properties.Appearance.Options.UseFont = True
        Me.cbMSAuth.Properties.Appearance.Options.UseTextOptions = True
        Me.cbMSAuth.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbMSAuth.Properties.Caption = "Use Microsoft Authentication "
        Me.cbMSAuth.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbMSAuth.RecordName = "Microsoft"
        Me.cbMSAuth.Size = New System.Drawing.Size(308, 19)
        Me.cbMSAuth.Svmc = 0
        Me.cbMSAuth.TabIndex = 18
        Me.cbMSAuth.TextAlign = DevExpress.Utils.HorzAlignment.Near
        Me.cbMSAuth.TextImageRelation = Nothing
        Me.cbMSAuth.UseVisualStyleBackColor = False
        Me.cbMSAuth.Vmc = 0
        '
        'lblChangeDays
        '
        Me.lblChangeDays.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChangeDays.Appearance.Options.UseFont = True
        Me.lblChangeDays.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblChangeDays.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblChangeDays.ImageAlign = Nothing
        Me.lblChangeDays.Location = New System.Drawing.Point(18, 220)
        Me.lblChangeDays.Name = "lblChangeDays"
        Me.lblChangeDays.Size = New System.Drawing.Size(176, 26)
        Me.lblChangeDays.TabIndex = 17
        Me.lblChangeDays.Text = "No of days between changing password"
        Me.lblChangeDays.TextAlign = "MiddleRight"
        '
        'lblInvalidEntries
        '
        Me.lblInvalidEntries.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvalidEntries.Appearance.Options.UseFont = True
        Me.lblInvalidEntries.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblInvalidEntries.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblInvalidEntries.ImageAlign = Nothing
        Me.lblInvalidEntries.Location = New System.Drawing.Point(18, 165)
        Me.lblInvalidEntries.Name = "lblInvalidEntries"
        Me.lblInvalidEntries.Size = New System.Drawing.Size(176, 26)
        Me.lblInvalidEntries.TabIndex = 16
        Me.lblInvalidEntries.Text = "No of invalid password entries before locking record"
        Me.lblInvalidEntries.TextAlign = "MiddleRight"
        '
        'lblHistoricalDays
        '
        Me.lblHistoricalDays.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblHistoricalDays.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblHistoricalDays.ImageAlign = Nothing
        Me.lblHistoricalDays.Location = New System.Drawing.Point(18, 275)
        Me.lblHistoricalDays.Name = "lblHistoricalDays"
        Me.lblHistoricalDays.Size = New System.Drawing.Size(176, 26)
        Me.lblHistoricalDays.TabIndex = 15
        Me.lblHistoricalDays.Text = "No of days before a historical password can be reused"
        Me.lblHistoricalDays.TextAlign = Nothing
        '
        'txtPasswordLength
        '
        Me.txtPasswordLength.AIPrompt = ""
        Me.txtPasswordLength.Amc = 1
        Me.txtPasswordLength.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPasswordLength.Appearance.Options.UseFont = True
        Me.txtPasswordLength.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPasswordLength.DmsDataControl = Nothing
        Me.txtPasswordLength.HintText = ""
        Me.txtPasswordLength.IsModified = False
        Me.txtPasswordLength.IsSage = False
        Me.txtPasswordLength.Location = New System.Drawing.Point(273, 30)
        Me.txtPasswordLength.MultiLine = False
        Me.txtPasswordLength.MultiLineSeperator = "ü"
        Me.txtPasswordLength.Name = "txtPasswordLength"
        Me.txtPasswordLength.Password = False
        Me.txtPasswordLength.ReadOnly = False
        Me.txtPasswordLength.RecordName = "PassCheck"
        Me.txtPasswordLength.SelectionStart = 0
        Me.txtPasswordLength.Size = New System.Drawing.Size(53, 24)
        Me.txtPasswordLength.Svmc = 0
        Me.txtPasswordLength.TabIndex = 19
        Me.txtPasswordLength.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtPasswordLength.Vmc = 0
        Me.txtPasswordLength.WordWrap = False
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 5
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(273, 165)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = False
        Me.DmsTextBox19.RecordName = "PassCheck"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(53, 24)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 20
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox19.Vmc = 0
        Me.DmsTextBox19.WordWrap = False
        '
        'txtChangeDays
        '
        Me.txtChangeDays.AIPrompt = ""
        Me.txtChangeDays.Amc = 6
        Me.txtChangeDays.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChangeDays.Appearance.Options.UseFont = True
        Me.txtChangeDays.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtChangeDays.DmsDataControl = Nothing
        Me.txtChangeDays.HintText = ""
        Me.txtChangeDays.IsModified = False
        Me.txtChangeDays.IsSage = False
        Me.txtChangeDays.Location = New System.Drawing.Point(273, 220)
        Me.txtChangeDays.MultiLine = False
        Me.txtChangeDays.MultiLineSeperator = "ü"
        Me.txtChangeDays.Name = "txtChangeDays"
        Me.txtChangeDays.Password = False
        Me.txtChangeDays.ReadOnly = False
        Me.txtChangeDays.RecordName = "PassCheck"
        Me.txtChangeDays.SelectionStart = 0
        Me.txtChangeDays.Size = New System.Drawing.Size(53, 24)
        Me.txtChangeDays.Svmc = 0
        Me.txtChangeDays.TabIndex = 21
        Me.txtChangeDays.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtChangeDays.Vmc = 0
        Me.txtChangeDays.WordWrap = False
        '
        'txtHistoricalDays
        '
        Me.txtHistoricalDays.AIPrompt = ""
        Me.txtHistoricalDays.Amc = 7
        Me.txtHistoricalDays.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHistoricalDays.Appearance.Options.UseFont = True
        Me.txtHistoricalDays.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtHistoricalDays.DmsDataControl = Nothing
        Me.txtHistoricalDays.HintText = ""
        Me.txtHistoricalDays.IsModified = False
        Me.txtHistoricalDays.IsSage = False
        Me.txtHistoricalDays.Location = New System.Drawing.Point(273, 275)
        Me.txtHistoricalDays.MultiLine = False
        Me.txtHistoricalDays.MultiLineSeperator = "ü"
        Me.txtHistoricalDays.Name = "txtHistoricalDays"
        Me.txtHistoricalDays.Password = False
        Me.txtHistoricalDays.ReadOnly = False
        Me.txtHistoricalDays.RecordName = "PassCheck"
        Me.txtHistoricalDays.SelectionStart = 0
        Me.txtHistoricalDays.Size = New System.Drawing.Size(53, 24)
        Me.txtHistoricalDays.Svmc = 0
        Me.txtHistoricalDays.TabIndex = 22
        Me.txtHistoricalDays.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtHistoricalDays.Vmc = 0
        Me.txtHistoricalDays.WordWrap = False
        '
        'frmGeneralSetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(752, 761)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmGeneralSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmGeneralSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmGeneralSetup"
        Me.Text = "General Setup [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.tabAuthorityNumbers.ResumeLayout(False)
        Me.tabAuthorityNumbers.PerformLayout()
        Me.tabPasswordRules.ResumeLayout(False)
        Me.tabPasswordRules.PerformLayout()
        CType(Me.cbSpecialChar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbLowerChar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbUpperChar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbMSAuth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabAuthorityNumbers As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents ttHelp As System.Windows.Forms.ToolTip
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents Label40 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents Label41 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents Label42 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents txtDiscount30 As DorleVo.DmsTextBox
    Friend WithEvents lblDiscount30 As System.Windows.Forms.Label
    Friend WithEvents tabPasswordRules As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblMinPasswordLength As DorleVo.DmsLabel
    Friend WithEvents cbSpecialChar As DorleVo.DmsCheckBox
    Friend WithEvents cbLowerChar As DorleVo.DmsCheckBox
    Friend WithEvents cbUpperChar As DorleVo.DmsCheckBox
    Friend WithEvents cbMSAuth As DorleVo.DmsCheckBox
    Friend WithEvents lblChangeDays As DorleVo.DmsLabel
    Friend WithEvents lblInvalidEntries As DorleVo.DmsLabel
    Friend WithEvents lblHistoricalDays As DorleVo.DmsLabel
    Friend WithEvents txtPasswordLength As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents txtChangeDays As DorleVo.DmsTextBox
    Friend WithEvents txtHistoricalDays As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel

End Class
