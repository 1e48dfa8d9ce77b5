<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkshopLoanCar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkshopLoanCar))
        Dim DataSettings5 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DataSettings6 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DataSettings7 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsModel1 = New DorleVo.DmsModel()
        Me.tabCtlMain = New DorleVo.NavTabControl()
        Me.tpCar = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsGroupControl3 = New DorleVo.DmsGroupControl()
        Me.deleteBTN = New DorleVo.DmsButton()
        Me.datesReport = New DorleVo.DmsReport()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsGroupControl2 = New DorleVo.DmsGroupControl()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.lblBranches = New DorleVo.DmsLabel()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsGroupControl1 = New DorleVo.DmsGroupControl()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.dmsBtnVrm = New DorleVo.DmsButton()
        Me.dmsTxtId = New DorleVo.DmsTextBox()
        Me.dmsTextVrm = New DorleVo.DmsTextBox()
        Me.dmsBtnCancel = New DorleVo.DmsButton()
        Me.btnRetireReplace = New DorleVo.DmsButton()
        Me.tpNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.rptNotes = New DorleVo.DmsReport()
        Me.tpHist = New DevExpress.XtraTab.XtraTabPage()
        Me.rptHistory = New DorleVo.DmsReport()
        CType(Me.tabCtlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCtlMain.SuspendLayout()
        Me.tpCar.SuspendLayout()
        CType(Me.DmsGroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl3.SuspendLayout()
        CType(Me.DmsGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl2.SuspendLayout()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl1.SuspendLayout()
        Me.tpNotes.SuspendLayout()
        Me.tpHist.SuspendLayout()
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
        'DmsModel1
        '
        Me.DmsModel1.Amc = 1
        Me.DmsModel1.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel1.Boat = False
        Me.DmsModel1.Caravan = False
        Me.DmsModel1.DmsDataControl = Nothing
        Me.DmsModel1.Location = New System.Drawing.Point(712, 376)
        Me.DmsModel1.MultiValued = False
        Me.DmsModel1.Name = "DmsModel1"
        Me.DmsModel1.PriceListOnly = False
        Me.DmsModel1.ReadOnly = True
        Me.DmsModel1.RecordName = "Model"
        Me.DmsModel1.Size = New System.Drawing.Size(96, 24)
        Me.DmsModel1.Svmc = 0
        Me.DmsModel1.TabIndex = 18
        Me.DmsModel1.VehicleType = Nothing
        Me.DmsModel1.ViewOnly = True
        Me.DmsModel1.Visible = False
        Me.DmsModel1.Vmc = 0
        '
        'tabCtlMain
        '
        Me.tabCtlMain.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tabCtlMain.AppearancePage.Header.Options.UseFont = True
        Me.tabCtlMain.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tabCtlMain.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tabCtlMain.Location = New System.Drawing.Point(8, 8)
        Me.tabCtlMain.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.tabCtlMain.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabCtlMain.Name = "tabCtlMain"
        Me.tabCtlMain.SelectedTabPage = Me.tpCar
        Me.tabCtlMain.Size = New System.Drawing.Size(614, 692)
        Me.tabCtlMain.TabIndex = 19
        Me.tabCtlMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpCar, Me.tpNotes, Me.tpHist})
        '
        'tpCar
        '
        Me.tpCar.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tpCar.Appearance.PageClient.Options.UseBackColor = True
        Me.tpCar.Controls.Add(Me.DmsGroupControl3)
        Me.tpCar.Controls.Add(Me.DmsGroupControl2)
        Me.tpCar.Controls.Add(Me.DmsGroupControl1)
        Me.tpCar.Controls.Add(Me.dmsBtnCancel)
        Me.tpCar.Controls.Add(Me.btnRetireReplace)
        Me.tpCar.Controls.Add(Me.DmsModel1)
        Me.tpCar.Name = "tpCar"
        Me.tpCar.Size = New System.Drawing.Size(610, 651)
        Me.tpCar.Text = "Loan Car"
        '
        'DmsGroupControl3
        '
        Me.DmsGroupControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsGroupControl3.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.DmsGroupControl3.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl3.Controls.Add(Me.deleteBTN)
        Me.DmsGroupControl3.Controls.Add(Me.datesReport)
        Me.DmsGroupControl3.Controls.Add(Me.DmsTextBox8)
        Me.DmsGroupControl3.Controls.Add(Me.DmsTextBox7)
        Me.DmsGroupControl3.Controls.Add(Me.DmsTextBox6)
        Me.DmsGroupControl3.Controls.Add(Me.btnAdd)
        Me.DmsGroupControl3.Controls.Add(Me.Label10)
        Me.DmsGroupControl3.Controls.Add(Me.Label9)
        Me.DmsGroupControl3.Controls.Add(Me.Label8)
        Me.DmsGroupControl3.Location = New System.Drawing.Point(16, 276)
        Me.DmsGroupControl3.Name = "DmsGroupControl3"
        Me.DmsGroupControl3.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl3.Size = New System.Drawing.Size(580, 340)
        Me.DmsGroupControl3.TabIndex = 25
        Me.DmsGroupControl3.Text = "Unavailability Controller"
        '
        'deleteBTN
        '
        Me.deleteBTN.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.deleteBTN.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.deleteBTN.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deleteBTN.Appearance.ForeColor = System.Drawing.Color.Black
        Me.deleteBTN.Appearance.Options.UseBackColor = True
        Me.deleteBTN.Appearance.Options.UseBorderColor = True
        Me.deleteBTN.Appearance.Options.UseFont = True
        Me.deleteBTN.Appearance.Options.UseForeColor = True
        Me.deleteBTN.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.deleteBTN.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.deleteBTN.AppearanceHovered.Options.UseBackColor = True
        Me.deleteBTN.AppearanceHovered.Options.UseForeColor = True
        Me.deleteBTN.DefaultButton = True
        Me.deleteBTN.DmsDataControl = Nothing
        Me.deleteBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deleteBTN.Location = New System.Drawing.Point(88, 310)
        Me.deleteBTN.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.deleteBTN.Name = "deleteBTN"
        Me.deleteBTN.Size = New System.Drawing.Size(75, 23)
        Me.deleteBTN.TabIndex = 22
        Me.deleteBTN.Text = "Delete"
        Me.deleteBTN.UseVisualStyleBackColor = False
        '
        'datesReport
        '
        Me.datesReport.AllowColumnMove = True
        Me.datesReport.AllowSort = True
        Me.datesReport.AllowUpdate = False
        Me.datesReport.AllowUpdateOnBlur = False
        Me.datesReport.AlternatingRows = False
        Me.datesReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.datesReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datesReport.Appearance.Options.UseBorderColor = True
        Me.datesReport.Appearance.Options.UseFont = True
        Me.datesReport.AutoFilter = True
        Me.datesReport.CacheResults = False
        Me.datesReport.CaptionHeight = 0
        Me.datesReport.CollapseColor = System.Drawing.Color.Empty
        Me.datesReport.ComboBoxSource = Nothing
        Me.datesReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.datesReport.DataMember = ""
        Me.datesReport.DataSource = Nothing
        Me.datesReport.DataView = Nothing
        Me.datesReport.DisableDefaultRightClick = False
        DataSettings5.NoEvents = False
        DataSettings5.OperatingSilent = False
        DataSettings5.SessionId = ""
        Me.datesReport.DmsDataControl = DataSettings5
        Me.datesReport.ExpandColor = System.Drawing.Color.Empty
        Me.datesReport.ExportInProgress = False
        Me.datesReport.FetchRowStyles = False
        Me.datesReport.FilterBar = False
        Me.datesReport.GroupBar = False
        Me.datesReport.GroupByCaption = Nothing
        Me.datesReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Both
        Me.datesReport.Heading = Nothing
        Me.datesReport.Location = New System.Drawing.Point(5, 35)
        Me.datesReport.LookupDataSource = Nothing
        Me.datesReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.datesReport.MarqueeStyle = Nothing
        Me.datesReport.MultiSelect = False
        Me.datesReport.Name = "datesReport"
        Me.datesReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.datesReport.ScrollTrack = False
        Me.datesReport.ShowSelectedCell = True
        Me.datesReport.Size = New System.Drawing.Size(568, 197)
        Me.datesReport.SourceDataView = Nothing
        Me.datesReport.TabIndex = 20
        Me.datesReport.TimeAwareColouring = False
        Me.datesReport.ToolTipController = Nothing
        Me.datesReport.WrapCellPointer = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 3
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(209, 249)
        Me.DmsTextBox8.MultiLine = True
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "unavabliableDates"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(364, 84)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 18
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox8.Vmc = 1
        Me.DmsTextBox8.WordWrap = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 1
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(56, 250)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "unavabliableDates"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 14
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox7.Vmc = 1
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 2
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(56, 280)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "unavabliableDates"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 16
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox6.Vmc = 1
        Me.DmsTextBox6.WordWrap = False
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAdd.Appearance.Options.UseBackColor = True
        Me.btnAdd.Appearance.Options.UseBorderColor = True
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.Appearance.Options.UseForeColor = True
        Me.btnAdd.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnAdd.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnAdd.AppearanceHovered.Options.UseBackColor = True
        Me.btnAdd.AppearanceHovered.Options.UseForeColor = True
        Me.btnAdd.DefaultButton = True
        Me.btnAdd.DmsDataControl = Nothing
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(7, 310)
        Me.btnAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 21
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(4, 250)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Date From"
        Me.Label10.TextAlign = "MiddleLeft"
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(12, 280)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Date To"
        Me.Label9.TextAlign = "MiddleLeft"
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(167, 249)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Reason"
        Me.Label8.TextAlign = "MiddleLeft"
        '
        'DmsGroupControl2
        '
        Me.DmsGroupControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsGroupControl2.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.DmsGroupControl2.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl2.Controls.Add(Me.DmsButton1)
        Me.DmsGroupControl2.Controls.Add(Me.lblBranches)
        Me.DmsGroupControl2.Controls.Add(Me.DmsButton2)
        Me.DmsGroupControl2.Controls.Add(Me.Label11)
        Me.DmsGroupControl2.Controls.Add(Me.Label6)
        Me.DmsGroupControl2.Controls.Add(Me.DmsTextBox3)
        Me.DmsGroupControl2.Controls.Add(Me.Label4)
        Me.DmsGroupControl2.Controls.Add(Me.DmsTextBox5)
        Me.DmsGroupControl2.Controls.Add(Me.Label3)
        Me.DmsGroupControl2.Controls.Add(Me.DmsTextBox4)
        Me.DmsGroupControl2.Location = New System.Drawing.Point(16, 99)
        Me.DmsGroupControl2.Name = "DmsGroupControl2"
        Me.DmsGroupControl2.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl2.Size = New System.Drawing.Size(580, 171)
        Me.DmsGroupControl2.TabIndex = 24
        Me.DmsGroupControl2.Text = "Vehicle Info"
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(168, 106)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(80, 24)
        Me.DmsButton1.TabIndex = 29
        Me.DmsButton1.Text = "Change"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'lblBranches
        '
        Me.lblBranches.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBranches.ImageAlign = Nothing
        Me.lblBranches.Location = New System.Drawing.Point(126, 111)
        Me.lblBranches.Name = "lblBranches"
        Me.lblBranches.Size = New System.Drawing.Size(6, 13)
        Me.lblBranches.TabIndex = 28
        Me.lblBranches.Text = "1"
        Me.lblBranches.TextAlign = "MiddleLeft"
        '
        'DmsButton2
        '
        Me.DmsButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseBorderColor = True
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.DmsButton2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton2.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton2.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = True
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(498, 141)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 12
        Me.DmsButton2.Text = "Update"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(6, 107)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 13)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Available in Branches:"
        Me.Label11.TextAlign = "MiddleLeft"
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(14, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Date on Fleet"
        Me.Label6.TextAlign = "MiddleLeft"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(102, 68)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "loancar"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 23
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox3.Vmc = 1
        Me.DmsTextBox3.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(206, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Current Mileage"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 4
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(302, 69)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "loancar"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 24
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Num
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(14, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Vehicle Details"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 2
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(102, 41)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "loancar"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(472, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 22
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsGroupControl1
        '
        Me.DmsGroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsGroupControl1.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.DmsGroupControl1.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl1.Controls.Add(Me.Label2)
        Me.DmsGroupControl1.Controls.Add(Me.Label1)
        Me.DmsGroupControl1.Controls.Add(Me.dmsBtnVrm)
        Me.DmsGroupControl1.Controls.Add(Me.dmsTxtId)
        Me.DmsGroupControl1.Controls.Add(Me.dmsTextVrm)
        Me.DmsGroupControl1.Location = New System.Drawing.Point(16, 20)
        Me.DmsGroupControl1.Name = "DmsGroupControl1"
        Me.DmsGroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl1.Size = New System.Drawing.Size(584, 73)
        Me.DmsGroupControl1.TabIndex = 23
        Me.DmsGroupControl1.Text = "Vehicle Key"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(100, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Reg No"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(20, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "No"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'dmsBtnVrm
        '
        Me.dmsBtnVrm.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnVrm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnVrm.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnVrm.Appearance.Options.UseBackColor = True
        Me.dmsBtnVrm.Appearance.Options.UseFont = True
        Me.dmsBtnVrm.Appearance.Options.UseForeColor = True
        Me.dmsBtnVrm.DefaultButton = False
        Me.dmsBtnVrm.DmsDataControl = Nothing
        Me.dmsBtnVrm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnVrm.Location = New System.Drawing.Point(263, 38)
        Me.dmsBtnVrm.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnVrm.Name = "dmsBtnVrm"
        Me.dmsBtnVrm.Size = New System.Drawing.Size(72, 23)
        Me.dmsBtnVrm.TabIndex = 11
        Me.dmsBtnVrm.Text = "VRM"
        Me.dmsBtnVrm.UseVisualStyleBackColor = False
        '
        'dmsTxtId
        '
        Me.dmsTxtId.AIPrompt = ""
        Me.dmsTxtId.Amc = 1
        Me.dmsTxtId.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtId.Appearance.Options.UseFont = True
        Me.dmsTxtId.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtId.DmsDataControl = Nothing
        Me.dmsTxtId.HintText = ""
        Me.dmsTxtId.IsModified = False
        Me.dmsTxtId.IsSage = False
        Me.dmsTxtId.Location = New System.Drawing.Point(44, 38)
        Me.dmsTxtId.MultiLine = False
        Me.dmsTxtId.MultiLineSeperator = "ü"
        Me.dmsTxtId.Name = "dmsTxtId"
        Me.dmsTxtId.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTxtId.Password = False
        Me.dmsTxtId.ReadOnly = False
        Me.dmsTxtId.RecordName = "Id"
        Me.dmsTxtId.SelectionStart = 0
        Me.dmsTxtId.Size = New System.Drawing.Size(48, 24)
        Me.dmsTxtId.Svmc = 0
        Me.dmsTxtId.TabIndex = 12
        Me.dmsTxtId.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.dmsTxtId.Vmc = 0
        Me.dmsTxtId.WordWrap = False
        '
        'dmsTextVrm
        '
        Me.dmsTextVrm.AIPrompt = ""
        Me.dmsTextVrm.Amc = 1
        Me.dmsTextVrm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTextVrm.Appearance.Options.UseFont = True
        Me.dmsTextVrm.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTextVrm.DmsDataControl = Nothing
        Me.dmsTextVrm.HintText = ""
        Me.dmsTextVrm.IsModified = False
        Me.dmsTextVrm.IsSage = False
        Me.dmsTextVrm.Location = New System.Drawing.Point(148, 38)
        Me.dmsTextVrm.MultiLine = False
        Me.dmsTextVrm.MultiLineSeperator = "ü"
        Me.dmsTextVrm.Name = "dmsTextVrm"
        Me.dmsTextVrm.Padding = New System.Windows.Forms.Padding(1)
        Me.dmsTextVrm.Password = False
        Me.dmsTextVrm.ReadOnly = False
        Me.dmsTextVrm.RecordName = "loancar"
        Me.dmsTextVrm.SelectionStart = 0
        Me.dmsTextVrm.Size = New System.Drawing.Size(96, 24)
        Me.dmsTextVrm.Svmc = 0
        Me.dmsTextVrm.TabIndex = 9
        Me.dmsTextVrm.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.dmsTextVrm.Vmc = 0
        Me.dmsTextVrm.WordWrap = False
        '
        'dmsBtnCancel
        '
        Me.dmsBtnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnCancel.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.dmsBtnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnCancel.Appearance.Options.UseBackColor = True
        Me.dmsBtnCancel.Appearance.Options.UseBorderColor = True
        Me.dmsBtnCancel.Appearance.Options.UseFont = True
        Me.dmsBtnCancel.Appearance.Options.UseForeColor = True
        Me.dmsBtnCancel.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.dmsBtnCancel.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.dmsBtnCancel.AppearanceHovered.Options.UseBackColor = True
        Me.dmsBtnCancel.AppearanceHovered.Options.UseForeColor = True
        Me.dmsBtnCancel.DefaultButton = True
        Me.dmsBtnCancel.DmsDataControl = Nothing
        Me.dmsBtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnCancel.Location = New System.Drawing.Point(514, 622)
        Me.dmsBtnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnCancel.Name = "dmsBtnCancel"
        Me.dmsBtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnCancel.TabIndex = 22
        Me.dmsBtnCancel.Text = "Close"
        Me.dmsBtnCancel.UseVisualStyleBackColor = False
        '
        'btnRetireReplace
        '
        Me.btnRetireReplace.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRetireReplace.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnRetireReplace.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetireReplace.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRetireReplace.Appearance.Options.UseBackColor = True
        Me.btnRetireReplace.Appearance.Options.UseBorderColor = True
        Me.btnRetireReplace.Appearance.Options.UseFont = True
        Me.btnRetireReplace.Appearance.Options.UseForeColor = True
        Me.btnRetireReplace.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnRetireReplace.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRetireReplace.AppearanceHovered.Options.UseBackColor = True
        Me.btnRetireReplace.AppearanceHovered.Options.UseForeColor = True
        Me.btnRetireReplace.DefaultButton = False
        Me.btnRetireReplace.DmsDataControl = Nothing
        Me.btnRetireReplace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRetireReplace.Location = New System.Drawing.Point(16, 622)
        Me.btnRetireReplace.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRetireReplace.Name = "btnRetireReplace"
        Me.btnRetireReplace.Size = New System.Drawing.Size(160, 23)
        Me.btnRetireReplace.TabIndex = 30
        Me.btnRetireReplace.Text = "Retire && Replace Car"
        Me.btnRetireReplace.UseVisualStyleBackColor = False
        '
        'tpNotes
        '
        Me.tpNotes.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tpNotes.Appearance.PageClient.Options.UseBackColor = True
        Me.tpNotes.Controls.Add(Me.rptNotes)
        Me.tpNotes.Name = "tpNotes"
        Me.tpNotes.Size = New System.Drawing.Size(610, 651)
        Me.tpNotes.Text = "Notes"
        '
        'rptNotes
        '
        Me.rptNotes.AllowColumnMove = False
        Me.rptNotes.AllowSort = False
        Me.rptNotes.AllowUpdate = False
        Me.rptNotes.AllowUpdateOnBlur = False
        Me.rptNotes.AlternatingRows = False
        Me.rptNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptNotes.Appearance.Options.UseFont = True
        Me.rptNotes.AutoFilter = True
        Me.rptNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptNotes.CacheResults = False
        Me.rptNotes.CaptionHeight = 17
        Me.rptNotes.CollapseColor = System.Drawing.Color.Black
        Me.rptNotes.ComboBoxSource = Nothing
        Me.rptNotes.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptNotes.DataMember = ""
        Me.rptNotes.DataSource = Nothing
        Me.rptNotes.DataView = Nothing
        Me.rptNotes.DisableDefaultRightClick = False
        DataSettings6.NoEvents = False
        DataSettings6.OperatingSilent = False
        DataSettings6.SessionId = ""
        Me.rptNotes.DmsDataControl = DataSettings6
        Me.rptNotes.ExpandColor = System.Drawing.Color.Black
        Me.rptNotes.ExportInProgress = False
        Me.rptNotes.FetchRowStyles = True
        Me.rptNotes.FilterBar = False
        Me.rptNotes.GroupBar = False
        Me.rptNotes.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptNotes.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Both
        Me.rptNotes.Heading = "Report"
        Me.rptNotes.Location = New System.Drawing.Point(8, 8)
        Me.rptNotes.LookupDataSource = Nothing
        Me.rptNotes.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptNotes.MarqueeStyle = Nothing
        Me.rptNotes.MultiSelect = False
        Me.rptNotes.Name = "rptNotes"
        Me.rptNotes.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptNotes.ScrollTrack = False
        Me.rptNotes.ShowSelectedCell = True
        Me.rptNotes.Size = New System.Drawing.Size(688, 456)
        Me.rptNotes.SourceDataView = Nothing
        Me.rptNotes.TabIndex = 0
        Me.rptNotes.TimeAwareColouring = False
        Me.rptNotes.ToolTipController = Nothing
        Me.rptNotes.WrapCellPointer = True
        '
        'tpHist
        '
        Me.tpHist.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tpHist.Appearance.PageClient.Options.UseBackColor = True
        Me.tpHist.Controls.Add(Me.rptHistory)
        Me.tpHist.Name = "tpHist"
        Me.tpHist.Size = New System.Drawing.Size(610, 651)
        Me.tpHist.Text = "History"
        '
        'rptHistory
        '
        Me.rptHistory.AllowColumnMove = False
        Me.rptHistory.AllowSort = False
        Me.rptHistory.AllowUpdate = False
        Me.rptHistory.AllowUpdateOnBlur = False
        Me.rptHistory.AlternatingRows = False
        Me.rptHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptHistory.Appearance.Options.UseFont = True
        Me.rptHistory.AutoFilter = True
        Me.rptHistory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptHistory.CacheResults = False
        Me.rptHistory.CaptionHeight = 17
        Me.rptHistory.CollapseColor = System.Drawing.Color.Black
        Me.rptHistory.ComboBoxSource = Nothing
        Me.rptHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptHistory.DataMember = ""
        Me.rptHistory.DataSource = Nothing
        Me.rptHistory.DataView = Nothing
        Me.rptHistory.DisableDefaultRightClick = False
        DataSettings7.NoEvents = False
        DataSettings7.OperatingSilent = False
        DataSettings7.SessionId = ""
        Me.rptHistory.DmsDataControl = DataSettings7
        Me.rptHistory.ExpandColor = System.Drawing.Color.Black
        Me.rptHistory.ExportInProgress = False
        Me.rptHistory.FetchRowStyles = True
        Me.rptHistory.FilterBar = False
        Me.rptHistory.GroupBar = False
        Me.rptHistory.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptHistory.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Both
        Me.rptHistory.Heading = "Report"
        Me.rptHistory.Location = New System.Drawing.Point(8, 8)
        Me.rptHistory.LookupDataSource = Nothing
        Me.rptHistory.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptHistory.MarqueeStyle = Nothing
        Me.rptHistory.MultiSelect = False
        Me.rptHistory.Name = "rptHistory"
        Me.rptHistory.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptHistory.ScrollTrack = False
        Me.rptHistory.ShowSelectedCell = True
        Me.rptHistory.Size = New System.Drawing.Size(594, 637)
        Me.rptHistory.SourceDataView = Nothing
        Me.rptHistory.TabIndex = 0
        Me.rptHistory.TimeAwareColouring = False
        Me.rptHistory.ToolTipController = Nothing
        Me.rptHistory.WrapCellPointer = True
        '
        'frmWorkshopLoanCar
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(628, 710)
        Me.Controls.Add(Me.tabCtlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmWorkshopLoanCar.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmWorkshopLoanCar.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.IsMdiContainer = True
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmWorkshopLoanCar"
        Me.Text = "Courtesy Car [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.tabCtlMain, 0)
        CType(Me.tabCtlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCtlMain.ResumeLayout(False)
        Me.tpCar.ResumeLayout(False)
        CType(Me.DmsGroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl3.ResumeLayout(False)
        Me.DmsGroupControl3.PerformLayout()
        CType(Me.DmsGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl2.ResumeLayout(False)
        Me.DmsGroupControl2.PerformLayout()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl1.ResumeLayout(False)
        Me.DmsGroupControl1.PerformLayout()
        Me.tpNotes.ResumeLayout(False)
        Me.tpHist.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsGroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents dmsBtnVrm As DorleVo.DmsButton
    Friend WithEvents dmsTxtId As DorleVo.DmsTextBox
    Friend WithEvents dmsTextVrm As DorleVo.DmsTextBox
    Friend WithEvents DmsGroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents deleteBTN As DorleVo.DmsButton
    Friend WithEvents datesReport As DorleVo.DmsReport
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsGroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents lblBranches As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsModel1 As DorleVo.DmsModel
    Friend WithEvents tabCtlMain As DorleVo.NavTabControl
    Friend WithEvents tpCar As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpHist As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dmsBtnCancel As DorleVo.DmsButton
    Friend WithEvents rptHistory As DorleVo.DmsReport
    Friend WithEvents rptNotes As DorleVo.DmsReport
    Friend WithEvents btnRetireReplace As DorleVo.DmsButton
End Class
