<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsImplemenatationLibraryEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsImplemenatationLibraryEdit))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnClose = New DorleVo.DmsButton()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.rptMilestone = New DorleVo.DmsReport()
        Me.btnLoadImage = New DorleVo.DmsButton()
        Me.rptJobRoles = New DorleVo.DmsReport()
        Me.btnAddJobRole = New DorleVo.DmsButton()
        Me.btnAddMilestone = New DorleVo.DmsButton()
        Me.btnImportYoutube = New DorleVo.DmsButton()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.btnEditEmail = New DorleVo.DmsButton()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(12, 34)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(18, 13)
        Me.DmsLabel1.TabIndex = 2
        Me.DmsLabel1.Text = "Ref"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(12, 72)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(20, 13)
        Me.DmsLabel2.TabIndex = 3
        Me.DmsLabel2.Text = "Title"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(12, 113)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel3.TabIndex = 4
        Me.DmsLabel3.Text = "Description"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(12, 215)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(30, 13)
        Me.DmsLabel4.TabIndex = 5
        Me.DmsLabel4.Text = "Image"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(296, 223)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(66, 13)
        Me.DmsLabel5.TabIndex = 6
        Me.DmsLabel5.Text = "Resource Link"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(12, 383)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(71, 13)
        Me.DmsLabel6.TabIndex = 7
        Me.DmsLabel6.Text = "Learning Paths"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsLabel7
        '
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(383, 383)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(45, 13)
        Me.DmsLabel7.TabIndex = 8
        Me.DmsLabel7.Text = "Milestone"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(118, 34)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Data"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(310, 26)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 9
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(118, 72)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Data"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(310, 26)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 10
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(118, 113)
        Me.DmsTextBox3.MultiLine = True
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Data"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(646, 94)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 11
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 234)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(87, 85)
        Me.PictureEdit1.TabIndex = 12
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.ImageOptions.SvgImage = CType(resources.GetObject("btnClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClose.Location = New System.Drawing.Point(857, 498)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 40)
        Me.btnClose.TabIndex = 13
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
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
        Me.DmsTextBox4.Location = New System.Drawing.Point(296, 242)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Data"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(310, 26)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 14
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'rptMilestone
        '
        Me.rptMilestone.AllowColumnMove = True
        Me.rptMilestone.AllowSort = True
        Me.rptMilestone.AllowUpdate = False
        Me.rptMilestone.AllowUpdateOnBlur = False
        Me.rptMilestone.AlternatingRows = False
        Me.rptMilestone.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptMilestone.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptMilestone.Appearance.Options.UseBorderColor = True
        Me.rptMilestone.Appearance.Options.UseFont = True
        Me.rptMilestone.AutoFilter = True
        Me.rptMilestone.CacheResults = False
        Me.rptMilestone.CaptionHeight = 0
        Me.rptMilestone.CollapseColor = System.Drawing.Color.Empty
        Me.rptMilestone.ComboBoxSource = Nothing
        Me.rptMilestone.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptMilestone.DataMember = ""
        Me.rptMilestone.DataSource = Nothing
        Me.rptMilestone.DataView = Nothing
        Me.rptMilestone.DisableDefaultRightClick = False
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = Nothing
        Me.rptMilestone.DmsDataControl = ClsDmsData1
        Me.rptMilestone.ExpandColor = System.Drawing.Color.Empty
        Me.rptMilestone.ExportInProgress = False
        Me.rptMilestone.FetchRowStyles = False
        Me.rptMilestone.FilterBar = False
        Me.rptMilestone.GroupBar = False
        Me.rptMilestone.GroupByCaption = Nothing
        Me.rptMilestone.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Invisible
        Me.rptMilestone.Heading = Nothing
        Me.rptMilestone.Location = New System.Drawing.Point(383, 402)
        Me.rptMilestone.LookupDataSource = Nothing
        Me.rptMilestone.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptMilestone.MarqueeStyle = Nothing
        Me.rptMilestone.MultiSelect = False
        Me.rptMilestone.Name = "rptMilestone"
        Me.rptMilestone.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptMilestone.ScrollTrack = False
        Me.rptMilestone.ShowSelectedCell = True
        Me.rptMilestone.Size = New System.Drawing.Size(258, 146)
        Me.rptMilestone.SourceDataView = Nothing
        Me.rptMilestone.TabIndex = 16
        Me.rptMilestone.ToolTipController = Nothing
        Me.rptMilestone.WrapCellPointer = False
        '
        'btnLoadImage
        '
        Me.btnLoadImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLoadImage.DefaultButton = False
        Me.btnLoadImage.DmsDataControl = Nothing
        Me.btnLoadImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadImage.ImageOptions.SvgImage = CType(resources.GetObject("btnLoadImage.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnLoadImage.Location = New System.Drawing.Point(118, 288)
        Me.btnLoadImage.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnLoadImage.Name = "btnLoadImage"
        Me.btnLoadImage.Size = New System.Drawing.Size(36, 31)
        Me.btnLoadImage.TabIndex = 17
        Me.btnLoadImage.UseVisualStyleBackColor = False
        '
        'rptJobRoles
        '
        Me.rptJobRoles.AllowColumnMove = True
        Me.rptJobRoles.AllowSort = True
        Me.rptJobRoles.AllowUpdate = False
        Me.rptJobRoles.AllowUpdateOnBlur = False
        Me.rptJobRoles.AlternatingRows = False
        Me.rptJobRoles.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptJobRoles.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptJobRoles.Appearance.Options.UseBorderColor = True
        Me.rptJobRoles.Appearance.Options.UseFont = True
        Me.rptJobRoles.AutoFilter = True
        Me.rptJobRoles.CacheResults = False
        Me.rptJobRoles.CaptionHeight = 0
        Me.rptJobRoles.CollapseColor = System.Drawing.Color.Empty
        Me.rptJobRoles.ComboBoxSource = Nothing
        Me.rptJobRoles.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptJobRoles.DataMember = ""
        Me.rptJobRoles.DataSource = Nothing
        Me.rptJobRoles.DataView = Nothing
        Me.rptJobRoles.DisableDefaultRightClick = False
        ClsDmsData2.NoEvents = False
        ClsDmsData2.OperatingSilent = False
        ClsDmsData2.SessionId = Nothing
        Me.rptJobRoles.DmsDataControl = ClsDmsData2
        Me.rptJobRoles.ExpandColor = System.Drawing.Color.Empty
        Me.rptJobRoles.ExportInProgress = False
        Me.rptJobRoles.FetchRowStyles = False
        Me.rptJobRoles.FilterBar = False
        Me.rptJobRoles.GroupBar = False
        Me.rptJobRoles.GroupByCaption = Nothing
        Me.rptJobRoles.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Invisible
        Me.rptJobRoles.Heading = Nothing
        Me.rptJobRoles.Location = New System.Drawing.Point(12, 402)
        Me.rptJobRoles.LookupDataSource = Nothing
        Me.rptJobRoles.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptJobRoles.MarqueeStyle = Nothing
        Me.rptJobRoles.MultiSelect = False
        Me.rptJobRoles.Name = "rptJobRoles"
        Me.rptJobRoles.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptJobRoles.ScrollTrack = False
        Me.rptJobRoles.ShowSelectedCell = True
        Me.rptJobRoles.Size = New System.Drawing.Size(278, 146)
        Me.rptJobRoles.SourceDataView = Nothing
        Me.rptJobRoles.TabIndex = 18
        Me.rptJobRoles.ToolTipController = Nothing
        Me.rptJobRoles.WrapCellPointer = False
        '
        'btnAddJobRole
        '
        Me.btnAddJobRole.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddJobRole.DefaultButton = False
        Me.btnAddJobRole.DmsDataControl = Nothing
        Me.btnAddJobRole.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddJobRole.ImageOptions.SvgImage = CType(resources.GetObject("btnAddJobRole.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddJobRole.Location = New System.Drawing.Point(296, 512)
        Me.btnAddJobRole.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddJobRole.Name = "btnAddJobRole"
        Me.btnAddJobRole.Size = New System.Drawing.Size(36, 36)
        Me.btnAddJobRole.TabIndex = 19
        Me.btnAddJobRole.UseVisualStyleBackColor = False
        '
        'btnAddMilestone
        '
        Me.btnAddMilestone.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddMilestone.DefaultButton = False
        Me.btnAddMilestone.DmsDataControl = Nothing
        Me.btnAddMilestone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddMilestone.ImageOptions.SvgImage = CType(resources.GetObject("btnAddMilestone.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAddMilestone.Location = New System.Drawing.Point(647, 512)
        Me.btnAddMilestone.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddMilestone.Name = "btnAddMilestone"
        Me.btnAddMilestone.Size = New System.Drawing.Size(36, 36)
        Me.btnAddMilestone.TabIndex = 20
        Me.btnAddMilestone.UseVisualStyleBackColor = False
        '
        'btnImportYoutube
        '
        Me.btnImportYoutube.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImportYoutube.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnImportYoutube.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnImportYoutube.Appearance.Options.UseBackColor = True
        Me.btnImportYoutube.Appearance.Options.UseForeColor = True
        Me.btnImportYoutube.DefaultButton = False
        Me.btnImportYoutube.DmsDataControl = Nothing
        Me.btnImportYoutube.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImportYoutube.ImageOptions.SvgImage = CType(resources.GetObject("btnImportYoutube.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImportYoutube.Location = New System.Drawing.Point(479, 49)
        Me.btnImportYoutube.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnImportYoutube.Name = "btnImportYoutube"
        Me.btnImportYoutube.Size = New System.Drawing.Size(164, 36)
        Me.btnImportYoutube.TabIndex = 21
        Me.btnImportYoutube.Text = "Import from Youtube"
        Me.btnImportYoutube.UseVisualStyleBackColor = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 11
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(296, 293)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Data"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(45, 26)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 23
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Number3
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(296, 274)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(79, 13)
        Me.DmsLabel8.TabIndex = 22
        Me.DmsLabel8.Text = "Order (override)"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 12
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(408, 337)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Data"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(310, 26)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 25
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsLabel9
        '
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(408, 320)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(101, 13)
        Me.DmsLabel9.TabIndex = 24
        Me.DmsLabel9.Text = "Secondary document"
        Me.DmsLabel9.TextAlign = Nothing
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DmsButton1.Location = New System.Drawing.Point(728, 332)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(36, 31)
        Me.DmsButton1.TabIndex = 26
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsLabel10
        '
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(12, 325)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(78, 13)
        Me.DmsLabel10.TabIndex = 27
        Me.DmsLabel10.Text = "Secondary Type"
        Me.DmsLabel10.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = True
        Me.DmsLookup1.Amc = 13
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Data"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(12, 339)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "DMS.LIBRARY.SECONDARY"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(350, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 28
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(667, 223)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(64, 13)
        Me.DmsLabel11.TabIndex = 29
        Me.DmsLabel11.Text = "Email to Send"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'btnEditEmail
        '
        Me.btnEditEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditEmail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEditEmail.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnEditEmail.Appearance.Options.UseBackColor = True
        Me.btnEditEmail.Appearance.Options.UseForeColor = True
        Me.btnEditEmail.DefaultButton = False
        Me.btnEditEmail.DmsDataControl = Nothing
        Me.btnEditEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEditEmail.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnEditEmail.Location = New System.Drawing.Point(667, 242)
        Me.btnEditEmail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEditEmail.Name = "btnEditEmail"
        Me.btnEditEmail.Size = New System.Drawing.Size(109, 36)
        Me.btnEditEmail.TabIndex = 30
        Me.btnEditEmail.Text = "Edit Email"
        Me.btnEditEmail.UseVisualStyleBackColor = False
        '
        'frmDmsImplemenatationLibraryEdit
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 573)
        Me.Controls.Add(Me.btnEditEmail)
        Me.Controls.Add(Me.DmsLabel11)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.DmsLabel10)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.DmsLabel9)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.DmsLabel8)
        Me.Controls.Add(Me.btnImportYoutube)
        Me.Controls.Add(Me.btnAddMilestone)
        Me.Controls.Add(Me.btnAddJobRole)
        Me.Controls.Add(Me.rptJobRoles)
        Me.Controls.Add(Me.btnLoadImage)
        Me.Controls.Add(Me.rptMilestone)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsLabel7)
        Me.Controls.Add(Me.DmsLabel6)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmDmsImplemenatationLibraryEdit.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmDmsImplemenatationLibraryEdit.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmDmsImplemenatationLibraryEdit"
        Me.Text = "Library Record Edit [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel6, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.PictureEdit1, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.rptMilestone, 0)
        Me.Controls.SetChildIndex(Me.btnLoadImage, 0)
        Me.Controls.SetChildIndex(Me.rptJobRoles, 0)
        Me.Controls.SetChildIndex(Me.btnAddJobRole, 0)
        Me.Controls.SetChildIndex(Me.btnAddMilestone, 0)
        Me.Controls.SetChildIndex(Me.btnImportYoutube, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel9, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel10, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel11, 0)
        Me.Controls.SetChildIndex(Me.btnEditEmail, 0)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents rptMilestone As DorleVo.DmsReport
    Friend WithEvents btnLoadImage As DorleVo.DmsButton
    Friend WithEvents rptJobRoles As DorleVo.DmsReport
    Friend WithEvents btnAddJobRole As DorleVo.DmsButton
    Friend WithEvents btnAddMilestone As DorleVo.DmsButton
    Friend WithEvents btnImportYoutube As DorleVo.DmsButton
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel9 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsLabel10 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsLabel11 As DorleVo.DmsLabel
    Friend WithEvents btnEditEmail As DorleVo.DmsButton
End Class
