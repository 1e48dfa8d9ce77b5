<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmContactMethods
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmContactMethods))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData4 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TabC = New DorleVo.NavTabControl()
        Me.sms = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.smscount = New System.Windows.Forms.Label()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.SMSCheck = New System.Windows.Forms.CheckBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.smsReport = New DorleVo.DmsReport()
        Me.btnMimetoItemAdvance = New DorleVo.DmsButton()
        Me.Actionbtn = New DorleVo.DmsButton()
        Me.btnMimetoItemDelete = New DorleVo.DmsButton()
        Me.email = New DevExpress.XtraTab.XtraTabPage()
        Me.emailCount = New System.Windows.Forms.Label()
        Me.EmailCheck = New System.Windows.Forms.CheckBox()
        Me.emailReport = New DorleVo.DmsReport()
        Me.letter = New DevExpress.XtraTab.XtraTabPage()
        Me.LetterCount = New System.Windows.Forms.Label()
        Me.LetterCheck = New System.Windows.Forms.CheckBox()
        Me.LetterReport = New DorleVo.DmsReport()
        Me.telephone = New DevExpress.XtraTab.XtraTabPage()
        Me.telephoneCount = New System.Windows.Forms.Label()
        Me.TelCheck = New System.Windows.Forms.CheckBox()
        Me.TelephoneReport = New DorleVo.DmsReport()
        Me.agency = New DevExpress.XtraTab.XtraTabPage()
        Me.agencyCount = New System.Windows.Forms.Label()
        Me.AgenCheck = New System.Windows.Forms.CheckBox()
        Me.AgencyReport = New DorleVo.DmsReport()
        Me.clickCh = New System.Windows.Forms.CheckBox()
        Me.LabelSending = New DevExpress.XtraEditors.LabelControl()
        CType(Me.TabC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabC.SuspendLayout()
        Me.sms.SuspendLayout()
        Me.email.SuspendLayout()
        Me.letter.SuspendLayout()
        Me.telephone.SuspendLayout()
        Me.agency.SuspendLayout()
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
        'TabC
        '
        Me.TabC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabC.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabC.AppearancePage.Header.Options.UseFont = True
        Me.TabC.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabC.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabC.Location = New System.Drawing.Point(0, 56)
        Me.TabC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabC.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabC.Name = "TabC"
        Me.TabC.SelectedTabPage = Me.sms
        Me.TabC.Size = New System.Drawing.Size(1098, 674)
        Me.TabC.TabIndex = 4
        Me.TabC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.sms, Me.email, Me.letter, Me.telephone, Me.agency})
        '
        'sms
        '
        Me.sms.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.sms.Appearance.PageClient.Options.UseBackColor = True
        Me.sms.Controls.Add(Me.smscount)
        Me.sms.Controls.Add(Me.SMSCheck)
        Me.sms.Controls.Add(Me.smsReport)
        Me.sms.Name = "sms"
        Me.sms.Size = New System.Drawing.Size(1094, 611)
        Me.sms.Text = "SMS"
        '
        'DmsButton3
        '
        Me.DmsButton3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton3.Appearance.Options.UseBackColor = True
        Me.DmsButton3.Appearance.Options.UseFont = True
        Me.DmsButton3.Appearance.Options.UseForeColor = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.DmsDataControl = Nothing
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.ImageOptions.Image = CType(resources.GetObject("DmsButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.DmsButton3.Location = New System.Drawing.Point(539, 11)
        Me.DmsButton3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(96, 38)
        Me.DmsButton3.TabIndex = 33
        Me.DmsButton3.Text = "Change" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Job Type"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'smscount
        '
        Me.smscount.AutoSize = True
        Me.smscount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.smscount.Location = New System.Drawing.Point(189, 12)
        Me.smscount.Name = "smscount"
        Me.smscount.Size = New System.Drawing.Size(128, 14)
        Me.smscount.TabIndex = 35
        Me.smscount.Text = "Number of records: "
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.ImageOptions.Image = CType(resources.GetObject("DmsButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.DmsButton2.Location = New System.Drawing.Point(343, 11)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(84, 38)
        Me.DmsButton2.TabIndex = 32
        Me.DmsButton2.Text = "Refresh"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'SMSCheck
        '
        Me.SMSCheck.AutoSize = True
        Me.SMSCheck.Checked = True
        Me.SMSCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SMSCheck.Location = New System.Drawing.Point(31, 11)
        Me.SMSCheck.Name = "SMSCheck"
        Me.SMSCheck.Size = New System.Drawing.Size(69, 17)
        Me.SMSCheck.TabIndex = 34
        Me.SMSCheck.Text = "Check All"
        Me.SMSCheck.UseVisualStyleBackColor = True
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
        Me.DmsButton1.ImageOptions.Image = CType(resources.GetObject("DmsButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.DmsButton1.Location = New System.Drawing.Point(434, 11)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(98, 38)
        Me.DmsButton1.TabIndex = 31
        Me.DmsButton1.Text = "Service " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "History"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'smsReport
        '
        Me.smsReport.AllowColumnMove = False
        Me.smsReport.AllowSort = True
        Me.smsReport.AllowUpdate = True
        Me.smsReport.AllowUpdateOnBlur = False
        Me.smsReport.AlternatingRows = True
        Me.smsReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.smsReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.smsReport.Appearance.Options.UseFont = True
        Me.smsReport.AutoFilter = True
        Me.smsReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.smsReport.CacheResults = False
        Me.smsReport.CaptionHeight = 17
        Me.smsReport.CollapseColor = System.Drawing.Color.Black
        Me.smsReport.ComboBoxSource = Nothing
        Me.smsReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.smsReport.DataMember = ""
        Me.smsReport.DataSource = Nothing
        Me.smsReport.DataView = Nothing
        Me.smsReport.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.smsReport.DmsDataControl = clsDmsData1
        Me.smsReport.ExpandColor = System.Drawing.Color.Black
        Me.smsReport.ExportInProgress = False
        Me.smsReport.FetchRowStyles = True
        Me.smsReport.FilterBar = False
        Me.smsReport.GroupBar = False
        Me.smsReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.smsReport.GroupSummary = CType(1, DorleVo.DmsReport.GroupFooterMode)
        Me.smsReport.Heading = "Report"
        Me.smsReport.Location = New System.Drawing.Point(6, 30)
        Me.smsReport.LookupDataSource = Nothing
        Me.smsReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.smsReport.MarqueeStyle = Nothing
        Me.smsReport.MultiSelect = False
        Me.smsReport.Name = "smsReport"
        Me.smsReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.smsReport.ScrollTrack = False
        Me.smsReport.ShowSelectedCell = True
        Me.smsReport.Size = New System.Drawing.Size(1083, 543)
        Me.smsReport.SourceDataView = Nothing
        Me.smsReport.TabIndex = 4
        Me.smsReport.TimeAwareColouring = False
        Me.smsReport.ToolTipController = Nothing
        Me.smsReport.WrapCellPointer = True
        '
        'btnMimetoItemAdvance
        '
        Me.btnMimetoItemAdvance.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMimetoItemAdvance.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMimetoItemAdvance.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMimetoItemAdvance.Appearance.Options.UseBackColor = True
        Me.btnMimetoItemAdvance.Appearance.Options.UseFont = True
        Me.btnMimetoItemAdvance.Appearance.Options.UseForeColor = True
        Me.btnMimetoItemAdvance.DefaultButton = False
        Me.btnMimetoItemAdvance.DmsDataControl = Nothing
        Me.btnMimetoItemAdvance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMimetoItemAdvance.ImageOptions.Image = CType(resources.GetObject("btnMimetoItemAdvance.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMimetoItemAdvance.Location = New System.Drawing.Point(837, 12)
        Me.btnMimetoItemAdvance.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMimetoItemAdvance.Name = "btnMimetoItemAdvance"
        Me.btnMimetoItemAdvance.Size = New System.Drawing.Size(94, 38)
        Me.btnMimetoItemAdvance.TabIndex = 27
        Me.btnMimetoItemAdvance.Text = "Advance"
        Me.btnMimetoItemAdvance.UseVisualStyleBackColor = False
        '
        'Actionbtn
        '
        Me.Actionbtn.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Actionbtn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actionbtn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Actionbtn.Appearance.Options.UseBackColor = True
        Me.Actionbtn.Appearance.Options.UseFont = True
        Me.Actionbtn.Appearance.Options.UseForeColor = True
        Me.Actionbtn.DefaultButton = False
        Me.Actionbtn.DmsDataControl = Nothing
        Me.Actionbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Actionbtn.ImageOptions.Image = CType(resources.GetObject("Actionbtn.ImageOptions.Image"), System.Drawing.Image)
        Me.Actionbtn.Location = New System.Drawing.Point(701, 12)
        Me.Actionbtn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.Actionbtn.Name = "Actionbtn"
        Me.Actionbtn.Size = New System.Drawing.Size(129, 37)
        Me.Actionbtn.TabIndex = 26
        Me.Actionbtn.Text = "Send Emails"
        Me.Actionbtn.UseVisualStyleBackColor = False
        '
        'btnMimetoItemDelete
        '
        Me.btnMimetoItemDelete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMimetoItemDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMimetoItemDelete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMimetoItemDelete.Appearance.Options.UseBackColor = True
        Me.btnMimetoItemDelete.Appearance.Options.UseFont = True
        Me.btnMimetoItemDelete.Appearance.Options.UseForeColor = True
        Me.btnMimetoItemDelete.DefaultButton = False
        Me.btnMimetoItemDelete.DmsDataControl = Nothing
        Me.btnMimetoItemDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMimetoItemDelete.ImageOptions.Image = CType(resources.GetObject("btnMimetoItemDelete.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMimetoItemDelete.Location = New System.Drawing.Point(971, 12)
        Me.btnMimetoItemDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMimetoItemDelete.Name = "btnMimetoItemDelete"
        Me.btnMimetoItemDelete.Size = New System.Drawing.Size(100, 38)
        Me.btnMimetoItemDelete.TabIndex = 28
        Me.btnMimetoItemDelete.Text = "Delete"
        Me.btnMimetoItemDelete.UseVisualStyleBackColor = False
        '
        'email
        '
        Me.email.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.email.Appearance.PageClient.Options.UseBackColor = True
        Me.email.Controls.Add(Me.emailCount)
        Me.email.Controls.Add(Me.EmailCheck)
        Me.email.Controls.Add(Me.emailReport)
        Me.email.Name = "email"
        Me.email.Size = New System.Drawing.Size(1094, 633)
        Me.email.Text = "Email"
        '
        'emailCount
        '
        Me.emailCount.AutoSize = True
        Me.emailCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailCount.Location = New System.Drawing.Point(189, 12)
        Me.emailCount.Name = "emailCount"
        Me.emailCount.Size = New System.Drawing.Size(128, 14)
        Me.emailCount.TabIndex = 37
        Me.emailCount.Text = "Number of records: "
        '
        'EmailCheck
        '
        Me.EmailCheck.AutoSize = True
        Me.EmailCheck.Checked = True
        Me.EmailCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EmailCheck.Location = New System.Drawing.Point(31, 11)
        Me.EmailCheck.Name = "EmailCheck"
        Me.EmailCheck.Size = New System.Drawing.Size(69, 17)
        Me.EmailCheck.TabIndex = 36
        Me.EmailCheck.Text = "Check All"
        Me.EmailCheck.UseVisualStyleBackColor = True
        '
        'emailReport
        '
        Me.emailReport.AllowColumnMove = False
        Me.emailReport.AllowSort = True
        Me.emailReport.AllowUpdate = True
        Me.emailReport.AllowUpdateOnBlur = False
        Me.emailReport.AlternatingRows = True
        Me.emailReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.emailReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailReport.Appearance.Options.UseFont = True
        Me.emailReport.AutoFilter = True
        Me.emailReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.emailReport.CacheResults = False
        Me.emailReport.CaptionHeight = 17
        Me.emailReport.CollapseColor = System.Drawing.Color.Black
        Me.emailReport.ComboBoxSource = Nothing
        Me.emailReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.emailReport.DataMember = ""
        Me.emailReport.DataSource = Nothing
        Me.emailReport.DataView = Nothing
        Me.emailReport.DisableDefaultRightClick = False
        DmsData2.NoEvents = False
        DmsData2.OperatingSilent = False
        DmsData2.SessionId = Nothing
        Me.emailReport.DmsDataControl = DmsData2
        Me.emailReport.ExpandColor = System.Drawing.Color.Black
        Me.emailReport.ExportInProgress = False
        Me.emailReport.FetchRowStyles = True
        Me.emailReport.FilterBar = False
        Me.emailReport.GroupBar = False
        Me.emailReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.emailReport.GroupSummary = CType(1, DorleVo.DmsReport.GroupFooterMode)
        Me.emailReport.Heading = "Report"
        Me.emailReport.Location = New System.Drawing.Point(6, 30)
        Me.emailReport.LookupDataSource = Nothing
        Me.emailReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.emailReport.MarqueeStyle = Nothing
        Me.emailReport.MultiSelect = False
        Me.emailReport.Name = "emailReport"
        Me.emailReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.emailReport.ScrollTrack = False
        Me.emailReport.ShowSelectedCell = True
        Me.emailReport.Size = New System.Drawing.Size(1083, 590)
        Me.emailReport.SourceDataView = Nothing
        Me.emailReport.TabIndex = 5
        Me.emailReport.TimeAwareColouring = False
        Me.emailReport.ToolTipController = Nothing
        Me.emailReport.WrapCellPointer = True
        '
        'letter
        '
        Me.letter.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.letter.Appearance.PageClient.Options.UseBackColor = True
        Me.letter.Controls.Add(Me.LetterCount)
        Me.letter.Controls.Add(Me.LetterCheck)
        Me.letter.Controls.Add(Me.LetterReport)
        Me.letter.Name = "letter"
        Me.letter.Size = New System.Drawing.Size(1094, 611)
        Me.letter.Text = "Letter"
        '
        'LetterCount
        '
        Me.LetterCount.AutoSize = True
        Me.LetterCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LetterCount.Location = New System.Drawing.Point(189, 12)
        Me.LetterCount.Name = "LetterCount"
        Me.LetterCount.Size = New System.Drawing.Size(128, 14)
        Me.LetterCount.TabIndex = 39
        Me.LetterCount.Text = "Number of records: "
        '
        'LetterCheck
        '
        Me.LetterCheck.AutoSize = True
        Me.LetterCheck.Checked = True
        Me.LetterCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LetterCheck.Location = New System.Drawing.Point(31, 11)
        Me.LetterCheck.Name = "LetterCheck"
        Me.LetterCheck.Size = New System.Drawing.Size(69, 17)
        Me.LetterCheck.TabIndex = 38
        Me.LetterCheck.Text = "Check All"
        Me.LetterCheck.UseVisualStyleBackColor = True
        '
        'LetterReport
        '
        Me.LetterReport.AllowColumnMove = False
        Me.LetterReport.AllowSort = True
        Me.LetterReport.AllowUpdate = True
        Me.LetterReport.AllowUpdateOnBlur = True
        Me.LetterReport.AlternatingRows = True
        Me.LetterReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LetterReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LetterReport.Appearance.Options.UseFont = True
        Me.LetterReport.AutoFilter = True
        Me.LetterReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LetterReport.CacheResults = False
        Me.LetterReport.CaptionHeight = 17
        Me.LetterReport.CollapseColor = System.Drawing.Color.Black
        Me.LetterReport.ComboBoxSource = Nothing
        Me.LetterReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.LetterReport.DataMember = ""
        Me.LetterReport.DataSource = Nothing
        Me.LetterReport.DataView = Nothing
        Me.LetterReport.DisableDefaultRightClick = False
        DmsData3.NoEvents = False
        DmsData3.OperatingSilent = False
        DmsData3.SessionId = Nothing
        Me.LetterReport.DmsDataControl = DmsData3
        Me.LetterReport.ExpandColor = System.Drawing.Color.Black
        Me.LetterReport.ExportInProgress = False
        Me.LetterReport.FetchRowStyles = True
        Me.LetterReport.FilterBar = False
        Me.LetterReport.GroupBar = False
        Me.LetterReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.LetterReport.GroupSummary = CType(1, DorleVo.DmsReport.GroupFooterMode)
        Me.LetterReport.Heading = "Report"
        Me.LetterReport.Location = New System.Drawing.Point(6, 30)
        Me.LetterReport.LookupDataSource = Nothing
        Me.LetterReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.LetterReport.MarqueeStyle = Nothing
        Me.LetterReport.MultiSelect = False
        Me.LetterReport.Name = "LetterReport"
        Me.LetterReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LetterReport.ScrollTrack = False
        Me.LetterReport.ShowSelectedCell = True
        Me.LetterReport.Size = New System.Drawing.Size(1081, 569)
        Me.LetterReport.SourceDataView = Nothing
        Me.LetterReport.TabIndex = 5
        Me.LetterReport.TimeAwareColouring = False
        Me.LetterReport.ToolTipController = Nothing
        Me.LetterReport.WrapCellPointer = True
        '
        'telephone
        '
        Me.telephone.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.telephone.Appearance.PageClient.Options.UseBackColor = True
        Me.telephone.Controls.Add(Me.telephoneCount)
        Me.telephone.Controls.Add(Me.TelCheck)
        Me.telephone.Controls.Add(Me.TelephoneReport)
        Me.telephone.Name = "telephone"
        Me.telephone.Padding = New System.Windows.Forms.Padding(3)
        Me.telephone.Size = New System.Drawing.Size(1094, 611)
        Me.telephone.Text = "Telephone"
        '
        'telephoneCount
        '
        Me.telephoneCount.AutoSize = True
        Me.telephoneCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.telephoneCount.Location = New System.Drawing.Point(189, 12)
        Me.telephoneCount.Name = "telephoneCount"
        Me.telephoneCount.Size = New System.Drawing.Size(128, 14)
        Me.telephoneCount.TabIndex = 39
        Me.telephoneCount.Text = "Number of records: "
        '
        'TelCheck
        '
        Me.TelCheck.AutoSize = True
        Me.TelCheck.Checked = True
        Me.TelCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TelCheck.Location = New System.Drawing.Point(31, 11)
        Me.TelCheck.Name = "TelCheck"
        Me.TelCheck.Size = New System.Drawing.Size(69, 17)
        Me.TelCheck.TabIndex = 38
        Me.TelCheck.Text = "Check All"
        Me.TelCheck.UseVisualStyleBackColor = True
        '
        'TelephoneReport
        '
        Me.TelephoneReport.AllowColumnMove = False
        Me.TelephoneReport.AllowSort = True
        Me.TelephoneReport.AllowUpdate = True
        Me.TelephoneReport.AllowUpdateOnBlur = False
        Me.TelephoneReport.AlternatingRows = False
        Me.TelephoneReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TelephoneReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelephoneReport.Appearance.Options.UseFont = True
        Me.TelephoneReport.AutoFilter = True
        Me.TelephoneReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TelephoneReport.CacheResults = False
        Me.TelephoneReport.CaptionHeight = 17
        Me.TelephoneReport.CollapseColor = System.Drawing.Color.Black
        Me.TelephoneReport.ComboBoxSource = Nothing
        Me.TelephoneReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.TelephoneReport.DataMember = ""
        Me.TelephoneReport.DataSource = Nothing
        Me.TelephoneReport.DataView = Nothing
        Me.TelephoneReport.DisableDefaultRightClick = False
        DmsData4.NoEvents = False
        DmsData4.OperatingSilent = False
        DmsData4.SessionId = Nothing
        Me.TelephoneReport.DmsDataControl = DmsData4
        Me.TelephoneReport.ExpandColor = System.Drawing.Color.Black
        Me.TelephoneReport.ExportInProgress = False
        Me.TelephoneReport.FetchRowStyles = True
        Me.TelephoneReport.FilterBar = False
        Me.TelephoneReport.GroupBar = False
        Me.TelephoneReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.TelephoneReport.GroupSummary = CType(1, DorleVo.DmsReport.GroupFooterMode)
        Me.TelephoneReport.Heading = "Report"
        Me.TelephoneReport.Location = New System.Drawing.Point(6, 30)
        Me.TelephoneReport.LookupDataSource = Nothing
        Me.TelephoneReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.TelephoneReport.MarqueeStyle = Nothing
        Me.TelephoneReport.MultiSelect = False
        Me.TelephoneReport.Name = "TelephoneReport"
        Me.TelephoneReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TelephoneReport.ScrollTrack = False
        Me.TelephoneReport.ShowSelectedCell = True
        Me.TelephoneReport.Size = New System.Drawing.Size(1079, 569)
        Me.TelephoneReport.SourceDataView = Nothing
        Me.TelephoneReport.TabIndex = 5
        Me.TelephoneReport.TimeAwareColouring = False
        Me.TelephoneReport.ToolTipController = Nothing
        Me.TelephoneReport.WrapCellPointer = True
        '
        'agency
        '
        Me.agency.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.agency.Appearance.PageClient.Options.UseBackColor = True
        Me.agency.Controls.Add(Me.agencyCount)
        Me.agency.Controls.Add(Me.AgenCheck)
        Me.agency.Controls.Add(Me.AgencyReport)
        Me.agency.Name = "agency"
        Me.agency.Size = New System.Drawing.Size(1094, 611)
        Me.agency.Text = "Agency"
        '
        'agencyCount
        '
        Me.agencyCount.AutoSize = True
        Me.agencyCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agencyCount.Location = New System.Drawing.Point(189, 12)
        Me.agencyCount.Name = "agencyCount"
        Me.agencyCount.Size = New System.Drawing.Size(128, 14)
        Me.agencyCount.TabIndex = 39
        Me.agencyCount.Text = "Number of records: "
        '
        'AgenCheck
        '
        Me.AgenCheck.AutoSize = True
        Me.AgenCheck.Checked = True
        Me.AgenCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AgenCheck.Location = New System.Drawing.Point(31, 11)
        Me.AgenCheck.Name = "AgenCheck"
        Me.AgenCheck.Size = New System.Drawing.Size(69, 17)
        Me.AgenCheck.TabIndex = 38
        Me.AgenCheck.Text = "Check All"
        Me.AgenCheck.UseVisualStyleBackColor = True
        '
        'AgencyReport
        '
        Me.AgencyReport.AllowColumnMove = False
        Me.AgencyReport.AllowSort = True
        Me.AgencyReport.AllowUpdate = True
        Me.AgencyReport.AllowUpdateOnBlur = False
        Me.AgencyReport.AlternatingRows = True
        Me.AgencyReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.AgencyReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgencyReport.Appearance.Options.UseFont = True
        Me.AgencyReport.AutoFilter = True
        Me.AgencyReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AgencyReport.CacheResults = False
        Me.AgencyReport.CaptionHeight = 17
        Me.AgencyReport.CollapseColor = System.Drawing.Color.Black
        Me.AgencyReport.ComboBoxSource = Nothing
        Me.AgencyReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.AgencyReport.DataMember = ""
        Me.AgencyReport.DataSource = Nothing
        Me.AgencyReport.DataView = Nothing
        Me.AgencyReport.DisableDefaultRightClick = False
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        Me.AgencyReport.DmsDataControl = clsDmsData2
        Me.AgencyReport.ExpandColor = System.Drawing.Color.Black
        Me.AgencyReport.ExportInProgress = False
        Me.AgencyReport.FetchRowStyles = True
        Me.AgencyReport.FilterBar = False
        Me.AgencyReport.GroupBar = False
        Me.AgencyReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.AgencyReport.GroupSummary = CType(1, DorleVo.DmsReport.GroupFooterMode)
        Me.AgencyReport.Heading = "Report"
        Me.AgencyReport.Location = New System.Drawing.Point(6, 30)
        Me.AgencyReport.LookupDataSource = Nothing
        Me.AgencyReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.AgencyReport.MarqueeStyle = Nothing
        Me.AgencyReport.MultiSelect = False
        Me.AgencyReport.Name = "AgencyReport"
        Me.AgencyReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.AgencyReport.ScrollTrack = False
        Me.AgencyReport.ShowSelectedCell = True
        Me.AgencyReport.Size = New System.Drawing.Size(1080, 569)
        Me.AgencyReport.SourceDataView = Nothing
        Me.AgencyReport.TabIndex = 5
        Me.AgencyReport.TimeAwareColouring = False
        Me.AgencyReport.ToolTipController = Nothing
        Me.AgencyReport.WrapCellPointer = True
        '
        'clickCh
        '
        Me.clickCh.AutoSize = True
        Me.clickCh.Location = New System.Drawing.Point(194, 23)
        Me.clickCh.Name = "clickCh"
        Me.clickCh.Size = New System.Drawing.Size(143, 17)
        Me.clickCh.TabIndex = 29
        Me.clickCh.Text = "Do NOT use Click-2-Mail"
        Me.clickCh.UseVisualStyleBackColor = True
        Me.clickCh.Visible = False
        '
        'LabelSending
        '
        Me.LabelSending.Appearance.BackColor2 = System.Drawing.Color.DarkGray
        Me.LabelSending.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSending.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelSending.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LabelSending.Appearance.Options.UseFont = True
        Me.LabelSending.Appearance.Options.UseForeColor = True
        Me.LabelSending.Location = New System.Drawing.Point(22, 13)
        Me.LabelSending.Name = "LabelSending"
        Me.LabelSending.Size = New System.Drawing.Size(146, 25)
        Me.LabelSending.TabIndex = 30
        Me.LabelSending.Text = "Sending Letters"
        Me.LabelSending.Visible = False
        '
        'FrmContactMethods
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1099, 729)
        Me.Controls.Add(Me.DmsButton3)
        Me.Controls.Add(Me.LabelSending)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.clickCh)
        Me.Controls.Add(Me.TabC)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.btnMimetoItemAdvance)
        Me.Controls.Add(Me.btnMimetoItemDelete)
        Me.Controls.Add(Me.Actionbtn)
        Me.IconOptions.Icon = CType(resources.GetObject("FrmContactMethods.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("FrmContactMethods.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "FrmContactMethods"
        Me.Text = "Processing [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Actionbtn, 0)
        Me.Controls.SetChildIndex(Me.btnMimetoItemDelete, 0)
        Me.Controls.SetChildIndex(Me.btnMimetoItemAdvance, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.TabC, 0)
        Me.Controls.SetChildIndex(Me.clickCh, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.LabelSending, 0)
        Me.Controls.SetChildIndex(Me.DmsButton3, 0)
        CType(Me.TabC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabC.ResumeLayout(False)
        Me.sms.ResumeLayout(False)
        Me.sms.PerformLayout()
        Me.email.ResumeLayout(False)
        Me.email.PerformLayout()
        Me.letter.ResumeLayout(False)
        Me.letter.PerformLayout()
        Me.telephone.ResumeLayout(False)
        Me.telephone.PerformLayout()
        Me.agency.ResumeLayout(False)
        Me.agency.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabC As DorleVo.NavTabControl
    Friend WithEvents sms As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents smsReport As DorleVo.DmsReport
    Friend WithEvents email As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents emailReport As DorleVo.DmsReport
    Friend WithEvents letter As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LetterReport As DorleVo.DmsReport
    Friend WithEvents telephone As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TelephoneReport As DorleVo.DmsReport
    Friend WithEvents agency As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents AgencyReport As DorleVo.DmsReport
    Friend WithEvents btnMimetoItemDelete As DorleVo.DmsButton
    Friend WithEvents btnMimetoItemAdvance As DorleVo.DmsButton
    Friend WithEvents Actionbtn As DorleVo.DmsButton
    Friend WithEvents clickCh As CheckBox
    Friend WithEvents LabelSending As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents SMSCheck As CheckBox
    Friend WithEvents smscount As Label
    Friend WithEvents emailCount As Label
    Friend WithEvents EmailCheck As CheckBox
    Friend WithEvents LetterCount As Label
    Friend WithEvents LetterCheck As CheckBox
    Friend WithEvents telephoneCount As Label
    Friend WithEvents TelCheck As CheckBox
    Friend WithEvents agencyCount As Label
    Friend WithEvents AgenCheck As CheckBox
End Class
