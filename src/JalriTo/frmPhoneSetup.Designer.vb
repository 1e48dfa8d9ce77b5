<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPhoneSetup
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPhoneSetup))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.tabControl = New DorleVo.NavTabControl()
        Me.tabSetup = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLabel15 = New DorleVo.DmsLabel()
        Me.DmsLabel14 = New DorleVo.DmsLabel()
        Me.DmsLabel13 = New DorleVo.DmsLabel()
        Me.DmsLabel12 = New DorleVo.DmsLabel()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.tabExtensions = New DevExpress.XtraTab.XtraTabPage()
        Me.btnRemoveExtension = New DorleVo.DmsButton()
        Me.btnAddExtension = New DorleVo.DmsButton()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.btnClose = New DorleVo.DmsButton()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl.SuspendLayout()
        Me.tabSetup.SuspendLayout()
        Me.tabExtensions.SuspendLayout()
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
        'tabControl
        '
        Me.tabControl.Location = New System.Drawing.Point(13, 9)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedTabPage = Me.tabSetup
        Me.tabControl.Size = New System.Drawing.Size(1120, 478)
        Me.tabControl.TabIndex = 2
        Me.tabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabSetup, Me.tabExtensions})
        '
        'tabSetup
        '
        Me.tabSetup.Controls.Add(Me.DmsLookup1)
        Me.tabSetup.Controls.Add(Me.DmsLabel15)
        Me.tabSetup.Controls.Add(Me.DmsLabel14)
        Me.tabSetup.Controls.Add(Me.DmsLabel13)
        Me.tabSetup.Controls.Add(Me.DmsLabel12)
        Me.tabSetup.Controls.Add(Me.DmsLabel11)
        Me.tabSetup.Controls.Add(Me.DmsLabel10)
        Me.tabSetup.Controls.Add(Me.DmsLabel9)
        Me.tabSetup.Controls.Add(Me.DmsLabel8)
        Me.tabSetup.Controls.Add(Me.DmsLabel7)
        Me.tabSetup.Controls.Add(Me.DmsTextBox5)
        Me.tabSetup.Controls.Add(Me.DmsTextBox4)
        Me.tabSetup.Controls.Add(Me.DmsLabel6)
        Me.tabSetup.Controls.Add(Me.DmsTextBox3)
        Me.tabSetup.Controls.Add(Me.DmsTextBox2)
        Me.tabSetup.Controls.Add(Me.DmsTextBox1)
        Me.tabSetup.Controls.Add(Me.DmsLabel5)
        Me.tabSetup.Controls.Add(Me.DmsLabel4)
        Me.tabSetup.Controls.Add(Me.DmsLabel3)
        Me.tabSetup.Controls.Add(Me.DmsLabel2)
        Me.tabSetup.Controls.Add(Me.DmsLabel1)
        Me.tabSetup.Name = "tabSetup"
        Me.tabSetup.Size = New System.Drawing.Size(1114, 450)
        Me.tabSetup.Text = "Setup"
        '
        'DmsLabel15
        '
        Me.DmsLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel15.ImageAlign = Nothing
        Me.DmsLabel15.Location = New System.Drawing.Point(149, 376)
        Me.DmsLabel15.Name = "DmsLabel15"
        Me.DmsLabel15.Size = New System.Drawing.Size(147, 13)
        Me.DmsLabel15.TabIndex = 19
        Me.DmsLabel15.Text = "The User/Extension Reference"
        Me.DmsLabel15.TextAlign = Nothing
        '
        'DmsLabel14
        '
        Me.DmsLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel14.ImageAlign = Nothing
        Me.DmsLabel14.Location = New System.Drawing.Point(149, 357)
        Me.DmsLabel14.Name = "DmsLabel14"
        Me.DmsLabel14.Size = New System.Drawing.Size(129, 13)
        Me.DmsLabel14.TabIndex = 18
        Me.DmsLabel14.Text = "The Phone No being dialled"
        Me.DmsLabel14.TextAlign = Nothing
        '
        'DmsLabel13
        '
        Me.DmsLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel13.ImageAlign = Nothing
        Me.DmsLabel13.Location = New System.Drawing.Point(149, 338)
        Me.DmsLabel13.Name = "DmsLabel13"
        Me.DmsLabel13.Size = New System.Drawing.Size(327, 13)
        Me.DmsLabel13.TabIndex = 17
        Me.DmsLabel13.Text = "The ""From Number"" as set in the extension list (normally the DDI no)"
        Me.DmsLabel13.TextAlign = Nothing
        '
        'DmsLabel12
        '
        Me.DmsLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel12.ImageAlign = Nothing
        Me.DmsLabel12.Location = New System.Drawing.Point(149, 319)
        Me.DmsLabel12.Name = "DmsLabel12"
        Me.DmsLabel12.Size = New System.Drawing.Size(122, 13)
        Me.DmsLabel12.TabIndex = 16
        Me.DmsLabel12.Text = "The Api Key as set above"
        Me.DmsLabel12.TextAlign = Nothing
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(9, 376)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(67, 13)
        Me.DmsLabel11.TabIndex = 15
        Me.DmsLabel11.Text = "{{Extension}}"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'DmsLabel10
        '
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(9, 357)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(67, 13)
        Me.DmsLabel10.TabIndex = 14
        Me.DmsLabel10.Text = "{{toNumber}}"
        Me.DmsLabel10.TextAlign = Nothing
        '
        'DmsLabel9
        '
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(9, 338)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(79, 13)
        Me.DmsLabel9.TabIndex = 13
        Me.DmsLabel9.Text = "{{fromNumber}}"
        Me.DmsLabel9.TextAlign = Nothing
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(9, 319)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel8.TabIndex = 12
        Me.DmsLabel8.Text = "{{ApiKey}}"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsLabel7
        '
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(9, 288)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(383, 13)
        Me.DmsLabel7.TabIndex = 11
        Me.DmsLabel7.Text = "In Url/Header Data and Data Fields the following substitution fields are availabl" &
    "e"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 10
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(3, 145)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Phone"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(1092, 134)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 10
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(96, 3)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Phone"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(454, 26)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 9
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(3, 6)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(33, 13)
        Me.DmsLabel6.TabIndex = 8
        Me.DmsLabel6.Text = "ApiKey"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 9
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(644, 84)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Phone"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(280, 26)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 7
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 8
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(96, 84)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Phone"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(454, 26)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 6
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 6
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(96, 46)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Phone"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(454, 26)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 5
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Alpha
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(3, 126)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(23, 13)
        Me.DmsLabel5.TabIndex = 4
        Me.DmsLabel5.Text = "Data"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(577, 84)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(61, 13)
        Me.DmsLabel4.TabIndex = 3
        Me.DmsLabel4.Text = "Header Data"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(3, 84)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(65, 13)
        Me.DmsLabel3.TabIndex = 2
        Me.DmsLabel3.Text = "Header Name"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(577, 49)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(36, 13)
        Me.DmsLabel2.TabIndex = 1
        Me.DmsLabel2.Text = "Method"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(3, 49)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(16, 13)
        Me.DmsLabel1.TabIndex = 0
        Me.DmsLabel1.Text = "Url "
        Me.DmsLabel1.TextAlign = Nothing
        '
        'tabExtensions
        '
        Me.tabExtensions.Controls.Add(Me.btnRemoveExtension)
        Me.tabExtensions.Controls.Add(Me.btnAddExtension)
        Me.tabExtensions.Controls.Add(Me.DmsReport1)
        Me.tabExtensions.Name = "tabExtensions"
        Me.tabExtensions.Size = New System.Drawing.Size(1114, 450)
        Me.tabExtensions.Text = "Extensions"
        '
        'btnRemoveExtension
        '
        Me.btnRemoveExtension.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemoveExtension.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveExtension.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemoveExtension.Appearance.Options.UseBackColor = True
        Me.btnRemoveExtension.Appearance.Options.UseBorderColor = True
        Me.btnRemoveExtension.Appearance.Options.UseForeColor = True
        Me.btnRemoveExtension.Appearance.Options.UseTextOptions = True
        Me.btnRemoveExtension.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveExtension.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRemoveExtension.AppearanceHovered.Options.UseBackColor = True
        Me.btnRemoveExtension.AppearanceHovered.Options.UseForeColor = True
        Me.btnRemoveExtension.DefaultButton = False
        Me.btnRemoveExtension.DmsDataControl = Nothing
        Me.btnRemoveExtension.Enabled = False
        Me.btnRemoveExtension.ImageOptions.SvgImage = CType(resources.GetObject("btnRemoveExtension.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRemoveExtension.Location = New System.Drawing.Point(649, 82)
        Me.btnRemoveExtension.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRemoveExtension.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRemoveExtension.Name = "btnRemoveExtension"
        Me.btnRemoveExtension.Size = New System.Drawing.Size(95, 31)
        Me.btnRemoveExtension.TabIndex = 2
        Me.btnRemoveExtension.Text = "Delete"
        Me.btnRemoveExtension.UseVisualStyleBackColor = False
        '
        'btnAddExtension
        '
        Me.btnAddExtension.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddExtension.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddExtension.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddExtension.Appearance.Options.UseBackColor = True
        Me.btnAddExtension.Appearance.Options.UseBorderColor = True
        Me.btnAddExtension.Appearance.Options.UseForeColor = True
        Me.btnAddExtension.Appearance.Options.UseTextOptions = True
        Me.btnAddExtension.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddExtension.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnAddExtension.AppearanceHovered.Options.UseBackColor = True
        Me.btnAddExtension.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddExtension.DefaultButton = False
        Me.btnAddExtension.DmsDataControl = Nothing
        Me.btnAddExtension.ImageOptions.SvgImage = CType(resources.GetObject("btnAddExtension.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddExtension.Location = New System.Drawing.Point(649, 33)
        Me.btnAddExtension.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddExtension.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAddExtension.Name = "btnAddExtension"
        Me.btnAddExtension.Size = New System.Drawing.Size(95, 31)
        Me.btnAddExtension.TabIndex = 1
        Me.btnAddExtension.Text = "Add"
        Me.btnAddExtension.UseVisualStyleBackColor = False
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseBorderColor = True
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CacheResults = False
        Me.DmsReport1.CaptionHeight = 0
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Empty
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        Me.DmsReport1.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.DmsReport1.DmsDataControl = clsDmsData1
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = False
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = Nothing
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Hide
        Me.DmsReport1.Heading = Nothing
        Me.DmsReport1.Location = New System.Drawing.Point(8, 8)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(599, 439)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 0
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = False
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseBorderColor = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.Appearance.Options.UseTextOptions = True
        Me.btnClose.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnClose.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnClose.AppearanceHovered.Options.UseBackColor = True
        Me.btnClose.AppearanceHovered.Options.UseForeColor = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.ImageOptions.SvgImage = CType(resources.GetObject("btnClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClose.Location = New System.Drawing.Point(1040, 493)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(93, 37)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 7
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = New String() {"POST", "GET"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Phone"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(644, 46)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(234, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 20
        Me.DmsLookup1.Value = New String() {"POST", "GET"}
        Me.DmsLookup1.Vmc = 0
        '
        'frmPhoneSetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1145, 555)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.tabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmPhoneSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPhoneSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPhoneSetup"
        Me.Text = "CTI Integration Setup [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.tabControl, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl.ResumeLayout(False)
        Me.tabSetup.ResumeLayout(False)
        Me.tabSetup.PerformLayout()
        Me.tabExtensions.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabControl As DorleVo.NavTabControl
    Friend WithEvents tabSetup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents tabExtensions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel10 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel9 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel8 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel7 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel11 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel15 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel14 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel13 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel12 As DorleVo.DmsLabel
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents btnRemoveExtension As DorleVo.DmsButton
    Friend WithEvents btnAddExtension As DorleVo.DmsButton
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
End Class
