<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewNewCustomerList
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents CustRep As DorleVo.DmsReport
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents VehRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CusRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DataClReport As DorleVo.DmsReport
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents TabNavigationPage3 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents DatClenRep As DorleVo.DmsReport
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents CleansingData As System.Windows.Forms.ComboBox
    Friend WithEvents VehRadExp As System.Windows.Forms.RadioButton
    Friend WithEvents CusRadExp As System.Windows.Forms.RadioButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnCustomerRecordsReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDataCleansingReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TabNavigationPage4 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents btnDataCleansing As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSetupArchiving As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewNewCustomerList))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.CustRep = New DorleVo.DmsReport()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.DataClReport = New DorleVo.DmsReport()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.VehRadio = New System.Windows.Forms.RadioButton()
        Me.CusRadio = New System.Windows.Forms.RadioButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.TabNavigationPage3 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.VehRadExp = New System.Windows.Forms.RadioButton()
        Me.CusRadExp = New System.Windows.Forms.RadioButton()
        Me.CleansingData = New System.Windows.Forms.ComboBox()
        Me.DatClenRep = New DorleVo.DmsReport()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.TabNavigationPage4 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnCustomerRecordsReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDataCleansingReport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDataCleansing = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSetupArchiving = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage1.SuspendLayout()
        Me.TabNavigationPage2.SuspendLayout()
        Me.TabNavigationPage3.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TabPane1
        '
        Me.TabPane1.AllowHtmlDraw = False
        Me.TabPane1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage3)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage4)
        Me.TabPane1.Location = New System.Drawing.Point(0, 66)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage2, Me.TabNavigationPage3, Me.TabNavigationPage4})
        Me.TabPane1.RegularSize = New System.Drawing.Size(1345, 659)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage1
        Me.TabPane1.Size = New System.Drawing.Size(1345, 659)
        Me.TabPane1.TabIndex = 9
        Me.TabPane1.Text = "TabPane1"
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "Customer records"
        Me.TabNavigationPage1.Controls.Add(Me.CustRep)
        Me.TabNavigationPage1.Controls.Add(Me.Label1)
        Me.TabNavigationPage1.Controls.Add(Me.DmsTextBox2)
        Me.TabNavigationPage1.Controls.Add(Me.DmsTextBox1)
        Me.TabNavigationPage1.Controls.Add(Me.DmsButton1)
        Me.TabNavigationPage1.Controls.Add(Me.Label2)
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(1345, 630)
        '
        'CustRep
        '
        Me.CustRep.AllowColumnMove = True
        Me.CustRep.AllowSort = True
        Me.CustRep.AllowUpdate = False
        Me.CustRep.AllowUpdateOnBlur = False
        Me.CustRep.AlternatingRows = False
        Me.CustRep.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CustRep.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.CustRep.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustRep.Appearance.Options.UseBorderColor = True
        Me.CustRep.Appearance.Options.UseFont = True
        Me.CustRep.AutoFilter = True
        Me.CustRep.CacheResults = False
        Me.CustRep.CaptionHeight = 0
        Me.CustRep.CollapseColor = System.Drawing.Color.Empty
        Me.CustRep.ComboBoxSource = CType(Nothing, System.Collections.Generic.List(Of String))
        Me.CustRep.Cursor = System.Windows.Forms.Cursors.Default
        Me.CustRep.DataMember = ""
        Me.CustRep.DataSource = Nothing
        Me.CustRep.DataView = Nothing
        Me.CustRep.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.CustRep.DmsDataControl = clsDmsData1
        Me.CustRep.ExpandColor = System.Drawing.Color.Empty
        Me.CustRep.ExportInProgress = False
        Me.CustRep.FetchRowStyles = False
        Me.CustRep.FilterBar = False
        Me.CustRep.GroupBar = False
        Me.CustRep.GroupByCaption = Nothing
        Me.CustRep.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sums
        Me.CustRep.Heading = Nothing
        Me.CustRep.Location = New System.Drawing.Point(6, 56)
        Me.CustRep.LookupDataSource = CType(Nothing, System.Collections.Generic.List(Of Navigator.Core.Common.LookupItem))
        Me.CustRep.MainViewStyle = DorleVo.DmsReport.ViewStyles.DataGridBeginEditImmediate
        Me.CustRep.MarqueeStyle = Nothing
        Me.CustRep.MultiSelect = False
        Me.CustRep.Name = "CustRep"
        Me.CustRep.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CustRep.ScrollTrack = False
        Me.CustRep.ShowSelectedCell = True
        Me.CustRep.Size = New System.Drawing.Size(1339, 566)
        Me.CustRep.SourceDataView = Nothing
        Me.CustRep.TabIndex = 13
        Me.CustRep.TimeAwareColouring = False
        Me.CustRep.ToolTipController = Nothing
        Me.CustRep.WrapCellPointer = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(21, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Date From"
        Me.Label1.TextAlign = Nothing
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
        Me.DmsTextBox2.Location = New System.Drawing.Point(384, 14)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Parameter"
        Me.DmsTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 9
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.DateTime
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(97, 14)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Parameter"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 8
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseBorderColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.DmsButton1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton1.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = True
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(627, 14)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 10
        Me.DmsButton1.Text = "Report"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(309, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Date To"
        Me.Label2.TextAlign = Nothing
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "Data Archiving"
        Me.TabNavigationPage2.Controls.Add(Me.DataClReport)
        Me.TabNavigationPage2.Controls.Add(Me.DmsLabel1)
        Me.TabNavigationPage2.Controls.Add(Me.DmsTextBox3)
        Me.TabNavigationPage2.Controls.Add(Me.DmsTextBox4)
        Me.TabNavigationPage2.Controls.Add(Me.DmsLabel2)
        Me.TabNavigationPage2.Controls.Add(Me.VehRadio)
        Me.TabNavigationPage2.Controls.Add(Me.CusRadio)
        Me.TabNavigationPage2.Controls.Add(Me.DmsButton2)
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(1345, 536)
        '
        'DataClReport
        '
        Me.DataClReport.AllowColumnMove = True
        Me.DataClReport.AllowSort = True
        Me.DataClReport.AllowUpdate = False
        Me.DataClReport.AllowUpdateOnBlur = False
        Me.DataClReport.AlternatingRows = False
        Me.DataClReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataClReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.DataClReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataClReport.Appearance.Options.UseBorderColor = True
        Me.DataClReport.Appearance.Options.UseFont = True
        Me.DataClReport.AutoFilter = True
        Me.DataClReport.CacheResults = False
        Me.DataClReport.CaptionHeight = 0
        Me.DataClReport.CollapseColor = System.Drawing.Color.Empty
        Me.DataClReport.ComboBoxSource = CType(Nothing, System.Collections.Generic.List(Of String))
        Me.DataClReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataClReport.DataMember = ""
        Me.DataClReport.DataSource = Nothing
        Me.DataClReport.DataView = Nothing
        Me.DataClReport.DisableDefaultRightClick = False
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        Me.DataClReport.DmsDataControl = clsDmsData2
        Me.DataClReport.ExpandColor = System.Drawing.Color.Empty
        Me.DataClReport.ExportInProgress = False
        Me.DataClReport.FetchRowStyles = False
        Me.DataClReport.FilterBar = False
        Me.DataClReport.GroupBar = False
        Me.DataClReport.GroupByCaption = Nothing
        Me.DataClReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sums
        Me.DataClReport.Heading = Nothing
        Me.DataClReport.Location = New System.Drawing.Point(3, 59)
        Me.DataClReport.LookupDataSource = CType(Nothing, System.Collections.Generic.List(Of Navigator.Core.Common.LookupItem))
        Me.DataClReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.DataGridBeginEditImmediate
        Me.DataClReport.MarqueeStyle = Nothing
        Me.DataClReport.MultiSelect = False
        Me.DataClReport.Name = "DataClReport"
        Me.DataClReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DataClReport.ScrollTrack = False
        Me.DataClReport.ShowSelectedCell = True
        Me.DataClReport.Size = New System.Drawing.Size(1339, 468)
        Me.DataClReport.SourceDataView = Nothing
        Me.DataClReport.TabIndex = 15
        Me.DataClReport.TimeAwareColouring = False
        Me.DataClReport.ToolTipController = Nothing
        Me.DataClReport.WrapCellPointer = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(13, 13)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(50, 13)
        Me.DmsLabel1.TabIndex = 20
        Me.DmsLabel1.Text = "Date From"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 2
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(266, 10)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "rep"
        Me.DmsTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 19
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 1
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(69, 10)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "rep"
        Me.DmsTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(123, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 18
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(222, 15)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(38, 13)
        Me.DmsLabel2.TabIndex = 21
        Me.DmsLabel2.Text = "Date To"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'VehRadio
        '
        Me.VehRadio.AutoSize = True
        Me.VehRadio.Location = New System.Drawing.Point(473, 27)
        Me.VehRadio.Name = "VehRadio"
        Me.VehRadio.Size = New System.Drawing.Size(60, 17)
        Me.VehRadio.TabIndex = 17
        Me.VehRadio.Text = "Vehicle"
        Me.VehRadio.UseVisualStyleBackColor = True
        '
        'CusRadio
        '
        Me.CusRadio.AutoSize = True
        Me.CusRadio.Checked = True
        Me.CusRadio.Location = New System.Drawing.Point(473, 4)
        Me.CusRadio.Name = "CusRadio"
        Me.CusRadio.Size = New System.Drawing.Size(74, 17)
        Me.CusRadio.TabIndex = 16
        Me.CusRadio.TabStop = True
        Me.CusRadio.Text = "Customers"
        Me.CusRadio.UseVisualStyleBackColor = True
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseBorderColor = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.DmsButton2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton2.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton2.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = True
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(662, 10)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 14
        Me.DmsButton2.Text = "Report"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'TabNavigationPage3
        '
        Me.TabNavigationPage3.Caption = "Data Cleansing"
        Me.TabNavigationPage3.Controls.Add(Me.VehRadExp)
        Me.TabNavigationPage3.Controls.Add(Me.CusRadExp)
        Me.TabNavigationPage3.Controls.Add(Me.CleansingData)
        Me.TabNavigationPage3.Controls.Add(Me.DatClenRep)
        Me.TabNavigationPage3.Controls.Add(Me.DmsLabel3)
        Me.TabNavigationPage3.Controls.Add(Me.DmsButton3)
        Me.TabNavigationPage3.Name = "TabNavigationPage3"
        Me.TabNavigationPage3.Size = New System.Drawing.Size(1345, 536)
        '
        'VehRadExp
        '
        Me.VehRadExp.AutoSize = True
        Me.VehRadExp.Location = New System.Drawing.Point(388, 26)
        Me.VehRadExp.Name = "VehRadExp"
        Me.VehRadExp.Size = New System.Drawing.Size(60, 17)
        Me.VehRadExp.TabIndex = 22
        Me.VehRadExp.Text = "Vehicle"
        Me.VehRadExp.UseVisualStyleBackColor = True
        '
        'CusRadExp
        '
        Me.CusRadExp.AutoSize = True
        Me.CusRadExp.Checked = True
        Me.CusRadExp.Location = New System.Drawing.Point(388, 3)
        Me.CusRadExp.Name = "CusRadExp"
        Me.CusRadExp.Size = New System.Drawing.Size(74, 17)
        Me.CusRadExp.TabIndex = 21
        Me.CusRadExp.TabStop = True
        Me.CusRadExp.Text = "Customers"
        Me.CusRadExp.UseVisualStyleBackColor = True
        '
        'CleansingData
        '
        Me.CleansingData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CleansingData.FormattingEnabled = True
        Me.CleansingData.Location = New System.Drawing.Point(200, 13)
        Me.CleansingData.Name = "CleansingData"
        Me.CleansingData.Size = New System.Drawing.Size(121, 21)
        Me.CleansingData.TabIndex = 20
        '
        'DatClenRep
        '
        Me.DatClenRep.AllowColumnMove = True
        Me.DatClenRep.AllowSort = True
        Me.DatClenRep.AllowUpdate = False
        Me.DatClenRep.AllowUpdateOnBlur = False
        Me.DatClenRep.AlternatingRows = False
        Me.DatClenRep.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DatClenRep.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.DatClenRep.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatClenRep.Appearance.Options.UseBorderColor = True
        Me.DatClenRep.Appearance.Options.UseFont = True
        Me.DatClenRep.AutoFilter = True
        Me.DatClenRep.CacheResults = False
        Me.DatClenRep.CaptionHeight = 0
        Me.DatClenRep.CollapseColor = System.Drawing.Color.Empty
        Me.DatClenRep.ComboBoxSource = CType(Nothing, System.Collections.Generic.List(Of String))
        Me.DatClenRep.Cursor = System.Windows.Forms.Cursors.Default
        Me.DatClenRep.DataMember = ""
        Me.DatClenRep.DataSource = Nothing
        Me.DatClenRep.DataView = Nothing
        Me.DatClenRep.DisableDefaultRightClick = False
        clsDmsData3.NoEvents = False
        clsDmsData3.OperatingSilent = False
        clsDmsData3.SessionId = Nothing
        Me.DatClenRep.DmsDataControl = clsDmsData3
        Me.DatClenRep.ExpandColor = System.Drawing.Color.Empty
        Me.DatClenRep.ExportInProgress = False
        Me.DatClenRep.FetchRowStyles = False
        Me.DatClenRep.FilterBar = False
        Me.DatClenRep.GroupBar = False
        Me.DatClenRep.GroupByCaption = Nothing
        Me.DatClenRep.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sums
        Me.DatClenRep.Heading = Nothing
        Me.DatClenRep.Location = New System.Drawing.Point(3, 49)
        Me.DatClenRep.LookupDataSource = CType(Nothing, System.Collections.Generic.List(Of Navigator.Core.Common.LookupItem))
        Me.DatClenRep.MainViewStyle = DorleVo.DmsReport.ViewStyles.DataGridBeginEditImmediate
        Me.DatClenRep.MarqueeStyle = Nothing
        Me.DatClenRep.MultiSelect = False
        Me.DatClenRep.Name = "DatClenRep"
        Me.DatClenRep.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DatClenRep.ScrollTrack = False
        Me.DatClenRep.ShowSelectedCell = True
        Me.DatClenRep.Size = New System.Drawing.Size(1339, 479)
        Me.DatClenRep.SourceDataView = Nothing
        Me.DatClenRep.TabIndex = 19
        Me.DatClenRep.TimeAwareColouring = False
        Me.DatClenRep.ToolTipController = Nothing
        Me.DatClenRep.WrapCellPointer = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(76, 16)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(103, 13)
        Me.DmsLabel3.TabIndex = 17
        Me.DmsLabel3.Text = "Data Cleansing Dates"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsButton3
        '
        Me.DmsButton3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton3.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.DmsButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton3.Appearance.Options.UseBackColor = True
        Me.DmsButton3.Appearance.Options.UseBorderColor = True
        Me.DmsButton3.Appearance.Options.UseForeColor = True
        Me.DmsButton3.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.DmsButton3.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton3.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton3.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton3.DefaultButton = True
        Me.DmsButton3.DmsDataControl = Nothing
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(497, 14)
        Me.DmsButton3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton3.TabIndex = 16
        Me.DmsButton3.Text = "Report"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'TabNavigationPage4
        '
        Me.TabNavigationPage4.Caption = "Customer Data Cleansing"
        Me.TabNavigationPage4.Name = "TabNavigationPage4"
        Me.TabNavigationPage4.Size = New System.Drawing.Size(1345, 536)
        '
        'RibbonControl1
        '
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnCustomerRecordsReport, Me.btnDataCleansingReport, Me.BarButtonItem1, Me.btnDataCleansing, Me.btnSetupArchiving, Me.BarButtonItem2})
        Me.RibbonControl1.Location = New System.Drawing.Point(5, 0)
        Me.RibbonControl1.MaxItemId = 9
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl1.Size = New System.Drawing.Size(1345, 114)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnCustomerRecordsReport
        '
        Me.btnCustomerRecordsReport.Caption = "Customer Updates"
        Me.btnCustomerRecordsReport.Id = 1
        Me.btnCustomerRecordsReport.ImageOptions.SvgImage = CType(resources.GetObject("btnCustomerRecordsReport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnCustomerRecordsReport.Name = "btnCustomerRecordsReport"
        '
        'btnDataCleansingReport
        '
        Me.btnDataCleansingReport.Caption = "Cleansing Log"
        Me.btnDataCleansingReport.Id = 4
        Me.btnDataCleansingReport.ImageOptions.SvgImage = CType(resources.GetObject("btnDataCleansingReport.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDataCleansingReport.Name = "btnDataCleansingReport"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Archiving Report"
        Me.BarButtonItem1.Id = 5
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'btnDataCleansing
        '
        Me.btnDataCleansing.Caption = "Customer Data Cleansing"
        Me.btnDataCleansing.Id = 6
        Me.btnDataCleansing.ImageOptions.SvgImage = CType(resources.GetObject("btnDataCleansing.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnDataCleansing.Name = "btnDataCleansing"
        '
        'btnSetupArchiving
        '
        Me.btnSetupArchiving.Caption = "Setup"
        Me.btnSetupArchiving.Id = 7
        Me.btnSetupArchiving.ImageOptions.SvgImage = CType(resources.GetObject("btnSetupArchiving.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnSetupArchiving.Name = "btnSetupArchiving"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Close"
        Me.BarButtonItem2.Id = 8
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Reporting"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCustomerRecordsReport)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Update Report"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnSetupArchiving)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Data Archiving"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnDataCleansingReport)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnDataCleansing)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Data Cleansing"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Close"
        '
        'frmViewNewCustomerList
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.TabPane1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmViewNewCustomerList.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmViewNewCustomerList.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmViewNewCustomerList"
        Me.Text = "Marketing Database Maintenance [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabPane1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        Me.TabNavigationPage1.PerformLayout()
        Me.TabNavigationPage2.ResumeLayout(False)
        Me.TabNavigationPage2.PerformLayout()
        Me.TabNavigationPage3.ResumeLayout(False)
        Me.TabNavigationPage3.PerformLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
