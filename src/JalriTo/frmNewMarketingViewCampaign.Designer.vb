Partial Class frmNewMarketingViewCampaign
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents btnRemove As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents btnPrev As DorleVo.DmsButton
    Friend WithEvents btnNext As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btnFilterCampaign As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnReselect As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReselectMailshot As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFilter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPrintLetters As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSendText As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCreateTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportRostrvm As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddNote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents EmailS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSendEmail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EmailR As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents pageIcontact As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btniContactEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btniContactSend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnItmDocMail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnDeleteMailshot As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents GDPRtoc As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents MMethods As DorleVo.DmsGroupControl
    Friend WithEvents SMedia As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Telephone As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Letter As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SMS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents email As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents GDPRTy As DevExpress.XtraEditors.RadioGroup
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewMarketingViewCampaign))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.btnRemove = New DorleVo.DmsButton()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.btnPrev = New DorleVo.DmsButton()
        Me.btnNext = New DorleVo.DmsButton()
        Me.btnFilterCampaign = New DorleVo.DmsButton()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnReselect = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReselectMailshot = New DevExpress.XtraBars.BarButtonItem()
        Me.btnFilter = New DevExpress.XtraBars.BarButtonItem()
        Me.MergeBarButton = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnPrintLetters = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSendText = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateTask = New DevExpress.XtraBars.BarButtonItem()
        Me.btnReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportRostrvm = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAddNote = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.EmailS = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSendEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.EmailR = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.editletterButton = New DevExpress.XtraBars.BarButtonItem()
        Me.SendLetterButton = New DevExpress.XtraBars.BarButtonItem()
        Me.pageIcontact = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btniContactEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.btniContactSend = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnDeleteMailshot = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnItmDocMail = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.NumberOfRecordsCBox = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.GDPRtoc = New DevExpress.XtraEditors.RadioGroup()
        Me.MMethods = New DorleVo.DmsGroupControl()
        Me.SMedia = New DevExpress.XtraEditors.CheckEdit()
        Me.Telephone = New DevExpress.XtraEditors.CheckEdit()
        Me.Letter = New DevExpress.XtraEditors.CheckEdit()
        Me.SMS = New DevExpress.XtraEditors.CheckEdit()
        Me.email = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.GDPRTy = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.NumberOfRecordsCBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GDPRtoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MMethods, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MMethods.SuspendLayout()
        CType(Me.SMedia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Telephone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Letter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.email.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GDPRTy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.imgIcons.Images.SetKeyName(23, "")
        Me.imgIcons.Images.SetKeyName(24, "")
        Me.imgIcons.Images.SetKeyName(25, "")
        Me.imgIcons.Images.SetKeyName(26, "")
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(19, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Campaign Ref"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(201, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(111, 18)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Campaign"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 0
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(272, 18)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Campaign"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(294, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'btnRemove
        '
        Me.btnRemove.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.Appearance.Options.UseFont = True
        Me.btnRemove.DefaultButton = False
        Me.btnRemove.DmsDataControl = Nothing
        Me.btnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemove.Location = New System.Drawing.Point(597, 16)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(96, 23)
        Me.btnRemove.TabIndex = 6
        Me.btnRemove.Text = "Remove Selected"
        Me.btnRemove.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(19, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "No of Records"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(111, 46)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Campaign"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 1
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(201, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Displaying Records"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 4
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(378, 47)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Campaign"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 4
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'btnPrev
        '
        Me.btnPrev.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrev.Appearance.Options.UseFont = True
        Me.btnPrev.DefaultButton = False
        Me.btnPrev.DmsDataControl = Nothing
        Me.btnPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrev.Location = New System.Drawing.Point(310, 47)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(56, 20)
        Me.btnPrev.TabIndex = 3
        Me.btnPrev.Text = "<<<"
        Me.btnPrev.UseVisualStyleBackColor = False
        '
        'btnNext
        '
        Me.btnNext.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.Appearance.Options.UseFont = True
        Me.btnNext.DefaultButton = False
        Me.btnNext.DmsDataControl = Nothing
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNext.Location = New System.Drawing.Point(510, 47)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(56, 20)
        Me.btnNext.TabIndex = 5
        Me.btnNext.Text = ">>>"
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'btnFilterCampaign
        '
        Me.btnFilterCampaign.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFilterCampaign.Appearance.Options.UseFont = True
        Me.btnFilterCampaign.DefaultButton = False
        Me.btnFilterCampaign.DmsDataControl = Nothing
        Me.btnFilterCampaign.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilterCampaign.Location = New System.Drawing.Point(597, 46)
        Me.btnFilterCampaign.Name = "btnFilterCampaign"
        Me.btnFilterCampaign.Size = New System.Drawing.Size(96, 23)
        Me.btnFilterCampaign.TabIndex = 7
        Me.btnFilterCampaign.Text = "Filter Campaign"
        Me.btnFilterCampaign.UseVisualStyleBackColor = False
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = False
        Me.DmsReport1.AllowSort = False
        Me.DmsReport1.AllowUpdate = True
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = True
        Me.DmsReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CaptionHeight = 17
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = Nothing
        Me.DmsReport1.DmsDataControl = DmsData1
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = False
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Expanded
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(9, 208)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(1332, 492)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 21
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = True
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup5, Me.RibbonPageGroup6, Me.pageIcontact, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnReselect)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnReselectMailshot)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnFilter)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.MergeBarButton)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Selection"
        '
        'btnReselect
        '
        Me.btnReselect.Caption = "Edit Selection"
        Me.btnReselect.CausesValidation = True
        Me.btnReselect.Id = 0
        Me.btnReselect.ImageOptions.Image = CType(resources.GetObject("btnReselect.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReselect.ImageOptions.LargeImage = CType(resources.GetObject("btnReselect.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReselect.ImageOptions.LargeImageIndex = 12
        Me.btnReselect.Name = "btnReselect"
        ToolTipTitleItem1.Text = "Edit Selection"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "View/Update Selection Criteria for this mailshot"
        ToolTip1.Items.Add(ToolTipTitleItem1)
        ToolTip1.Items.Add(ToolTipItem1)
        Me.btnReselect.SuperTip = ToolTip1
        '
        'btnReselectMailshot
        '
        Me.btnReselectMailshot.Caption = "Reselect"
        Me.btnReselectMailshot.CausesValidation = True
        Me.btnReselectMailshot.Id = 1
        Me.btnReselectMailshot.ImageOptions.Image = CType(resources.GetObject("btnReselectMailshot.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReselectMailshot.ImageOptions.LargeImage = CType(resources.GetObject("btnReselectMailshot.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReselectMailshot.ImageOptions.LargeImageIndex = 10
        Me.btnReselectMailshot.Name = "btnReselectMailshot"
        ToolTipTitleItem2.Text = "Reselect Campaign"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Regenerate Customer list using current selection criteria"
        ToolTip2.Items.Add(ToolTipTitleItem2)
        ToolTip2.Items.Add(ToolTipItem2)
        Me.btnReselectMailshot.SuperTip = ToolTip2
        '
        'btnFilter
        '
        Me.btnFilter.Caption = "Clean Up"
        Me.btnFilter.CausesValidation = True
        Me.btnFilter.Id = 2
        Me.btnFilter.ImageOptions.Image = CType(resources.GetObject("btnFilter.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFilter.ImageOptions.LargeImage = CType(resources.GetObject("btnFilter.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnFilter.ImageOptions.LargeImageIndex = 4
        Me.btnFilter.Name = "btnFilter"
        ToolTipTitleItem3.Text = "Clean Up "
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Clean-Up Customer List using pre-defined filters to remove unwanted data"
        ToolTip3.Items.Add(ToolTipTitleItem3)
        ToolTip3.Items.Add(ToolTipItem3)
        Me.btnFilter.SuperTip = ToolTip3
        '
        'MergeBarButton
        '
        Me.MergeBarButton.Caption = "Merge Campaign"
        Me.MergeBarButton.Id = 23
        Me.MergeBarButton.ImageOptions.Image = CType(resources.GetObject("MargeBarButton.ImageOptions.Image"), System.Drawing.Image)
        Me.MergeBarButton.ImageOptions.LargeImage = CType(resources.GetObject("MargeBarButton.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.MergeBarButton.Name = "MergeBarButton"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnPrintLetters)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSendText)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnCreateTask)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnReport)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnExportRostrvm)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnAddNote)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Actions"
        '
        'btnPrintLetters
        '
        Me.btnPrintLetters.Caption = "Print Letters"
        Me.btnPrintLetters.CausesValidation = True
        Me.btnPrintLetters.Id = 3
        Me.btnPrintLetters.ImageOptions.Image = CType(resources.GetObject("btnPrintLetters.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintLetters.ImageOptions.LargeImage = CType(resources.GetObject("btnPrintLetters.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPrintLetters.ImageOptions.LargeImageIndex = 25
        Me.btnPrintLetters.Name = "btnPrintLetters"
        ToolTipTitleItem4.Text = "Print Letters"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Print Letters using Customer List Selected"
        ToolTip4.Items.Add(ToolTipTitleItem4)
        ToolTip4.Items.Add(ToolTipItem4)
        Me.btnPrintLetters.SuperTip = ToolTip4
        '
        'btnSendText
        '
        Me.btnSendText.Caption = "Send SMS"
        Me.btnSendText.CausesValidation = True
        Me.btnSendText.Id = 9
        Me.btnSendText.ImageOptions.Image = CType(resources.GetObject("btnSendText.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSendText.ImageOptions.LargeImage = CType(resources.GetObject("btnSendText.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSendText.ImageOptions.LargeImageIndex = 24
        Me.btnSendText.Name = "btnSendText"
        '
        'btnCreateTask
        '
        Me.btnCreateTask.Caption = "Create Task"
        Me.btnCreateTask.CausesValidation = True
        Me.btnCreateTask.Id = 4
        Me.btnCreateTask.ImageOptions.Image = CType(resources.GetObject("btnCreateTask.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCreateTask.ImageOptions.LargeImage = CType(resources.GetObject("btnCreateTask.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnCreateTask.ImageOptions.LargeImageIndex = 19
        Me.btnCreateTask.Name = "btnCreateTask"
        ToolTipTitleItem5.Text = "Task"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Create Task for Customer Follow Up" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        ToolTip5.Items.Add(ToolTipTitleItem5)
        ToolTip5.Items.Add(ToolTipItem5)
        Me.btnCreateTask.SuperTip = ToolTip5
        '
        'btnReport
        '
        Me.btnReport.Caption = "Report"
        Me.btnReport.CausesValidation = True
        Me.btnReport.Id = 5
        Me.btnReport.ImageOptions.Image = CType(resources.GetObject("btnReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReport.ImageOptions.LargeImage = CType(resources.GetObject("btnReport.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnReport.ImageOptions.LargeImageIndex = 20
        Me.btnReport.Name = "btnReport"
        ToolTipTitleItem6.Text = "Report"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Generate Report on the selected customers (which can then be printed or exported " &
    "to spreadsheet)"
        ToolTip6.Items.Add(ToolTipTitleItem6)
        ToolTip6.Items.Add(ToolTipItem6)
        Me.btnReport.SuperTip = ToolTip6
        '
        'btnExportRostrvm
        '
        Me.btnExportRostrvm.Caption = "Export to Rostrvm"
        Me.btnExportRostrvm.CausesValidation = True
        Me.btnExportRostrvm.Id = 10
        Me.btnExportRostrvm.ImageOptions.Image = CType(resources.GetObject("btnExportRostrvm.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportRostrvm.ImageOptions.LargeImage = CType(resources.GetObject("btnExportRostrvm.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnExportRostrvm.ImageOptions.LargeImageIndex = 20
        Me.btnExportRostrvm.Name = "btnExportRostrvm"
        '
        'btnAddNote
        '
        Me.btnAddNote.Caption = "Add Note"
        Me.btnAddNote.CausesValidation = True
        Me.btnAddNote.Id = 18
        Me.btnAddNote.ImageOptions.Image = CType(resources.GetObject("btnAddNote.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddNote.ImageOptions.LargeImage = CType(resources.GetObject("btnAddNote.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnAddNote.ImageOptions.LargeImageIndex = 13
        Me.btnAddNote.Name = "btnAddNote"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.EmailS, True)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.btnSendEmail)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.EmailR)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Email Actions"
        '
        'EmailS
        '
        Me.EmailS.Caption = "Email Templates"
        Me.EmailS.CausesValidation = True
        Me.EmailS.Id = 19
        Me.EmailS.ImageOptions.Image = CType(resources.GetObject("EmailS.ImageOptions.Image"), System.Drawing.Image)
        Me.EmailS.ImageOptions.LargeImage = CType(resources.GetObject("EmailS.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.EmailS.ImageOptions.LargeImageIndex = 14
        Me.EmailS.Name = "EmailS"
        '
        'btnSendEmail
        '
        Me.btnSendEmail.Caption = "Send Email"
        Me.btnSendEmail.CausesValidation = True
        Me.btnSendEmail.Id = 8
        Me.btnSendEmail.ImageOptions.Image = CType(resources.GetObject("btnSendEmail.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSendEmail.ImageOptions.LargeImage = CType(resources.GetObject("btnSendEmail.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSendEmail.ImageOptions.LargeImageIndex = 23
        Me.btnSendEmail.Name = "btnSendEmail"
        ToolTipTitleItem7.Text = "Send Email"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Sends an email to everybody on the campaign who has a valid email address."
        ToolTip7.Items.Add(ToolTipTitleItem7)
        ToolTip7.Items.Add(ToolTipItem7)
        Me.btnSendEmail.SuperTip = ToolTip7
        '
        'EmailR
        '
        Me.EmailR.Caption = "Email Report"
        Me.EmailR.CausesValidation = True
        Me.EmailR.Id = 20
        Me.EmailR.ImageOptions.Image = CType(resources.GetObject("EmailR.ImageOptions.Image"), System.Drawing.Image)
        Me.EmailR.ImageOptions.LargeImage = CType(resources.GetObject("EmailR.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.EmailR.ImageOptions.LargeImageIndex = 20
        Me.EmailR.Name = "EmailR"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.editletterButton)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.SendLetterButton)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Letter Actions"
        '
        'editletterButton
        '
        Me.editletterButton.Caption = "Letter Templates"
        Me.editletterButton.Id = 21
        Me.editletterButton.ImageOptions.Image = CType(resources.GetObject("editletterButton.ImageOptions.Image"), System.Drawing.Image)
        Me.editletterButton.ImageOptions.LargeImage = CType(resources.GetObject("editletterButton.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.editletterButton.Name = "editletterButton"
        '
        'SendLetterButton
        '
        Me.SendLetterButton.Caption = "Send Letter"
        Me.SendLetterButton.Id = 22
        Me.SendLetterButton.ImageOptions.Image = CType(resources.GetObject("SendLetterButton.ImageOptions.Image"), System.Drawing.Image)
        Me.SendLetterButton.ImageOptions.LargeImage = CType(resources.GetObject("SendLetterButton.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.SendLetterButton.Name = "SendLetterButton"
        '
        'pageIcontact
        '
        Me.pageIcontact.ItemLinks.Add(Me.btniContactEdit)
        Me.pageIcontact.ItemLinks.Add(Me.btniContactSend)
        Me.pageIcontact.Name = "pageIcontact"
        Me.pageIcontact.Text = "iContact"
        Me.pageIcontact.Visible = False
        '
        'btniContactEdit
        '
        Me.btniContactEdit.Caption = "Design"
        Me.btniContactEdit.CausesValidation = True
        Me.btniContactEdit.Id = 11
        Me.btniContactEdit.ImageOptions.Image = CType(resources.GetObject("btniContactEdit.ImageOptions.Image"), System.Drawing.Image)
        Me.btniContactEdit.ImageOptions.LargeImage = CType(resources.GetObject("btniContactEdit.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btniContactEdit.ImageOptions.LargeImageIndex = 13
        Me.btniContactEdit.Name = "btniContactEdit"
        '
        'btniContactSend
        '
        Me.btniContactSend.Caption = "Send Email"
        Me.btniContactSend.CausesValidation = True
        Me.btniContactSend.Id = 12
        Me.btniContactSend.ImageOptions.Image = CType(resources.GetObject("btniContactSend.ImageOptions.Image"), System.Drawing.Image)
        Me.btniContactSend.ImageOptions.LargeImage = CType(resources.GetObject("btniContactSend.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btniContactSend.ImageOptions.LargeImageIndex = 23
        Me.btniContactSend.Name = "btniContactSend"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnDeleteMailshot)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Delete"
        '
        'btnDeleteMailshot
        '
        Me.btnDeleteMailshot.Caption = "Delete Mailshot"
        Me.btnDeleteMailshot.CausesValidation = True
        Me.btnDeleteMailshot.Id = 6
        Me.btnDeleteMailshot.ImageOptions.Image = CType(resources.GetObject("btnDeleteMailshot.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDeleteMailshot.ImageOptions.LargeImage = CType(resources.GetObject("btnDeleteMailshot.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnDeleteMailshot.ImageOptions.LargeImageIndex = 21
        Me.btnDeleteMailshot.Name = "btnDeleteMailshot"
        ToolTipTitleItem8.Text = "Delete Campaign"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Delete Campaign"
        ToolTip8.Items.Add(ToolTipTitleItem8)
        ToolTip8.Items.Add(ToolTipItem8)
        Me.btnDeleteMailshot.SuperTip = ToolTip8
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Close"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 7
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnItmDocMail
        '
        Me.btnItmDocMail.Caption = "Select && Process Mailing Wizard"
        Me.btnItmDocMail.CausesValidation = True
        Me.btnItmDocMail.Description = "Select and process a template using Navigator MailaDoc"
        Me.btnItmDocMail.Id = 13
        Me.btnItmDocMail.ImageOptions.Image = CType(resources.GetObject("btnItmDocMail.ImageOptions.Image"), System.Drawing.Image)
        Me.btnItmDocMail.ImageOptions.LargeImage = CType(resources.GetObject("btnItmDocMail.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnItmDocMail.ImageOptions.LargeImageIndex = 26
        Me.btnItmDocMail.Name = "btnItmDocMail"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnReselect, Me.btnReselectMailshot, Me.btnFilter, Me.btnPrintLetters, Me.btnCreateTask, Me.btnReport, Me.btnDeleteMailshot, Me.btnClose, Me.btnSendEmail, Me.btnSendText, Me.btnExportRostrvm, Me.btniContactEdit, Me.btniContactSend, Me.btnItmDocMail, Me.btnAddNote, Me.EmailS, Me.EmailR, Me.editletterButton, Me.SendLetterButton, Me.MergeBarButton})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 24
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(1350, 126)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.NumberOfRecordsCBox)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Controls.Add(Me.MMethods)
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.DmsTextBox1)
        Me.PanelControl2.Controls.Add(Me.btnFilterCampaign)
        Me.PanelControl2.Controls.Add(Me.DmsTextBox2)
        Me.PanelControl2.Controls.Add(Me.btnRemove)
        Me.PanelControl2.Controls.Add(Me.btnNext)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.btnPrev)
        Me.PanelControl2.Controls.Add(Me.DmsTextBox3)
        Me.PanelControl2.Controls.Add(Me.DmsTextBox4)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Location = New System.Drawing.Point(9, 100)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1332, 102)
        Me.PanelControl2.TabIndex = 23
        '
        'NumberOfRecordsCBox
        '
        Me.NumberOfRecordsCBox.EditValue = "250"
        Me.NumberOfRecordsCBox.Location = New System.Drawing.Point(201, 69)
        Me.NumberOfRecordsCBox.MenuManager = Me.RibbonControl1
        Me.NumberOfRecordsCBox.Name = "NumberOfRecordsCBox"
        Me.NumberOfRecordsCBox.Properties.AutoComplete = False
        Me.NumberOfRecordsCBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.NumberOfRecordsCBox.Properties.DropDownRows = 3
        Me.NumberOfRecordsCBox.Properties.Items.AddRange(New Object() {"250", "500", "1000", "All"})
        Me.NumberOfRecordsCBox.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.NumberOfRecordsCBox.Size = New System.Drawing.Size(100, 20)
        Me.NumberOfRecordsCBox.TabIndex = 15
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.GDPRtoc)
        Me.GroupControl3.Location = New System.Drawing.Point(722, 5)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(152, 90)
        Me.GroupControl3.TabIndex = 13
        Me.GroupControl3.Text = "Marketing type of conntact"
        '
        'GDPRtoc
        '
        Me.GDPRtoc.Enabled = False
        Me.GDPRtoc.Location = New System.Drawing.Point(6, 31)
        Me.GDPRtoc.Name = "GDPRtoc"
        Me.GDPRtoc.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GDPRtoc.Properties.Appearance.Options.UseBackColor = True
        Me.GDPRtoc.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Third Party"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Our Contact")})
        Me.GDPRtoc.Size = New System.Drawing.Size(138, 53)
        Me.GDPRtoc.TabIndex = 5
        '
        'MMethods
        '
        Me.MMethods.Controls.Add(Me.SMedia)
        Me.MMethods.Controls.Add(Me.Telephone)
        Me.MMethods.Controls.Add(Me.Letter)
        Me.MMethods.Controls.Add(Me.SMS)
        Me.MMethods.Controls.Add(Me.email)
        Me.MMethods.Location = New System.Drawing.Point(1119, 2)
        Me.MMethods.Name = "MMethods"
        Me.MMethods.Size = New System.Drawing.Size(210, 95)
        Me.MMethods.TabIndex = 12
        Me.MMethods.Text = "Marketing methods of contact"
        '
        'SMedia
        '
        Me.SMedia.Enabled = False
        Me.SMedia.Location = New System.Drawing.Point(111, 52)
        Me.SMedia.Name = "SMedia"
        Me.SMedia.Properties.Caption = "Social Media"
        Me.SMedia.Size = New System.Drawing.Size(83, 20)
        Me.SMedia.TabIndex = 4
        '
        'Telephone
        '
        Me.Telephone.Enabled = False
        Me.Telephone.Location = New System.Drawing.Point(111, 27)
        Me.Telephone.Name = "Telephone"
        Me.Telephone.Properties.Caption = "Telephone"
        Me.Telephone.Size = New System.Drawing.Size(83, 20)
        Me.Telephone.TabIndex = 3
        '
        'Letter
        '
        Me.Letter.Enabled = False
        Me.Letter.Location = New System.Drawing.Point(5, 71)
        Me.Letter.Name = "Letter"
        Me.Letter.Properties.Caption = "Letter"
        Me.Letter.Size = New System.Drawing.Size(75, 20)
        Me.Letter.TabIndex = 2
        '
        'SMS
        '
        Me.SMS.Enabled = False
        Me.SMS.Location = New System.Drawing.Point(5, 50)
        Me.SMS.Name = "SMS"
        Me.SMS.Properties.Caption = "SMS"
        Me.SMS.Size = New System.Drawing.Size(75, 20)
        Me.SMS.TabIndex = 1
        '
        'email
        '
        Me.email.Enabled = False
        Me.email.Location = New System.Drawing.Point(5, 27)
        Me.email.Name = "email"
        Me.email.Properties.Caption = "Email"
        Me.email.Size = New System.Drawing.Size(75, 20)
        Me.email.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GDPRTy)
        Me.GroupControl1.Location = New System.Drawing.Point(880, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(233, 95)
        Me.GroupControl1.TabIndex = 11
        Me.GroupControl1.Text = "Marketing type of campaign"
        '
        'GDPRTy
        '
        Me.GDPRTy.Enabled = False
        Me.GDPRTy.Location = New System.Drawing.Point(5, 22)
        Me.GDPRTy.Name = "GDPRTy"
        Me.GDPRTy.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GDPRTy.Properties.Appearance.Options.UseBackColor = True
        Me.GDPRTy.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Marketing Campaign"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Service Message Relating to a Vehicle"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Report Only")})
        Me.GDPRTy.Size = New System.Drawing.Size(223, 70)
        Me.GDPRTy.TabIndex = 5
        '
        'frmNewMarketingViewCampaign
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.DmsReport1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmNewMarketingViewCampaign.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmNewMarketingViewCampaign.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Name = "frmNewMarketingViewCampaign"
        Me.Text = "Marketing Campaign"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.DmsReport1, 0)
        Me.Controls.SetChildIndex(Me.PanelControl2, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.NumberOfRecordsCBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GDPRtoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMethods, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MMethods.ResumeLayout(False)
        CType(Me.SMedia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Telephone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Letter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.email.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GDPRTy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents editletterButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SendLetterButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MergeBarButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NumberOfRecordsCBox As DevExpress.XtraEditors.ComboBoxEdit
End Class
