<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiaryDisplay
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

    Friend WithEvents rptDiary As DorleVo.DmsReport
    Friend WithEvents lblBookingDate As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnOk As DorleVo.DmsButton
    Friend WithEvents btnReserveParts As DorleVo.DmsButton
    Friend WithEvents btnBodyshop As DorleVo.DmsButton
    Friend WithEvents txtBodyshop As DorleVo.DmsLookup
    Friend WithEvents pnlLoadingC As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnAddNote As DorleVo.DmsButton
    Friend WithEvents TotalTimeLabel As DorleVo.DmsLabel
    Friend WithEvents DmsWeeklyDisplay As DorleVo.DmsCheckBox
    Friend WithEvents DmsLoadingPrev As DorleVo.DmsButton
    Friend WithEvents DmsLoadingNext As DorleVo.DmsButton
    Friend WithEvents btnRebuildDiary As DorleVo.DmsButton
    Friend WithEvents BtnDisplayDay As DorleVo.DmsButton
    Friend WithEvents lblLoading As DorleVo.DmsLabel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDiaryDisplay))
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptDiary = New DorleVo.DmsReport()
        Me.lblBookingDate = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.btnOk = New DorleVo.DmsButton()
        Me.btnReserveParts = New DorleVo.DmsButton()
        Me.btnBodyshop = New DorleVo.DmsButton()
        Me.txtBodyshop = New DorleVo.DmsLookup()
        Me.pnlLoadingC = New DevExpress.XtraEditors.PanelControl()
        Me.lblLoading = New DorleVo.DmsLabel()
        Me.BtnAddNote = New DorleVo.DmsButton()
        Me.TotalTimeLabel = New DorleVo.DmsLabel()
        Me.DmsWeeklyDisplay = New DorleVo.DmsCheckBox()
        Me.DmsLoadingPrev = New DorleVo.DmsButton()
        Me.DmsLoadingNext = New DorleVo.DmsButton()
        Me.btnRebuildDiary = New DorleVo.DmsButton()
        Me.BtnDisplayDay = New DorleVo.DmsButton()
        CType(Me.pnlLoadingC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsWeeklyDisplay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'rptDiary
        '
        Me.rptDiary.AllowColumnMove = False
        Me.rptDiary.AllowSort = False
        Me.rptDiary.AllowUpdate = False
        Me.rptDiary.AllowUpdateOnBlur = False
        Me.rptDiary.AlternatingRows = False
        Me.rptDiary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptDiary.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptDiary.Appearance.Options.UseFont = True
        Me.rptDiary.AutoFilter = True
        Me.rptDiary.CacheResults = False
        Me.rptDiary.CaptionHeight = 17
        Me.rptDiary.CollapseColor = System.Drawing.Color.Black
        Me.rptDiary.ComboBoxSource = Nothing
        Me.rptDiary.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptDiary.DataMember = ""
        Me.rptDiary.DataSource = Nothing
        Me.rptDiary.DataView = Nothing
        Me.rptDiary.DisableDefaultRightClick = False
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = Nothing
        Me.rptDiary.DmsDataControl = DmsDataControl1
        Me.rptDiary.ExpandColor = System.Drawing.Color.Black
        Me.rptDiary.ExportInProgress = False
        Me.rptDiary.FetchRowStyles = True
        Me.rptDiary.FilterBar = False
        Me.rptDiary.GroupBar = False
        Me.rptDiary.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptDiary.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
        Me.rptDiary.Heading = "Report"
        Me.rptDiary.Location = New System.Drawing.Point(12, 53)
        Me.rptDiary.LookupDataSource = Nothing
        Me.rptDiary.MainViewStyle = DorleVo.DmsReport.ViewStyles.NormalView
        Me.rptDiary.MarqueeStyle = Nothing
        Me.rptDiary.MultiSelect = False
        Me.rptDiary.Name = "rptDiary"
        Me.rptDiary.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptDiary.ScrollTrack = False
        Me.rptDiary.ShowSelectedCell = True
        Me.rptDiary.Size = New System.Drawing.Size(1326, 255)
        Me.rptDiary.SourceDataView = Nothing
        Me.rptDiary.TabIndex = 1
        Me.rptDiary.ToolTipController = Nothing
        Me.rptDiary.WrapCellPointer = True
        '
        'lblBookingDate
        '
        Me.lblBookingDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBookingDate.ImageAlign = Nothing
        Me.lblBookingDate.Location = New System.Drawing.Point(12, 21)
        Me.lblBookingDate.Name = "lblBookingDate"
        Me.lblBookingDate.Size = New System.Drawing.Size(63, 13)
        Me.lblBookingDate.TabIndex = 2
        Me.lblBookingDate.Text = "Booking Date"
        Me.lblBookingDate.TextAlign = Nothing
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(104, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "DiaryDate"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 3
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Dateonly
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'btnOk
        '
        Me.btnOk.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnOk.Appearance.Options.UseBackColor = True
        Me.btnOk.Appearance.Options.UseFont = True
        Me.btnOk.Appearance.Options.UseForeColor = True
        Me.btnOk.DefaultButton = False
        Me.btnOk.DmsDataControl = Nothing
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(240, 16)
        Me.btnOk.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnReserveParts
        '
        Me.btnReserveParts.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnReserveParts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReserveParts.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnReserveParts.Appearance.Options.UseBackColor = True
        Me.btnReserveParts.Appearance.Options.UseFont = True
        Me.btnReserveParts.Appearance.Options.UseForeColor = True
        Me.btnReserveParts.DefaultButton = False
        Me.btnReserveParts.DmsDataControl = Nothing
        Me.btnReserveParts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReserveParts.Location = New System.Drawing.Point(336, 16)
        Me.btnReserveParts.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnReserveParts.Name = "btnReserveParts"
        Me.btnReserveParts.Size = New System.Drawing.Size(96, 23)
        Me.btnReserveParts.TabIndex = 5
        Me.btnReserveParts.Text = "Parts Order Only"
        Me.btnReserveParts.UseVisualStyleBackColor = False
        '
        'btnBodyshop
        '
        Me.btnBodyshop.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnBodyshop.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBodyshop.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnBodyshop.Appearance.Options.UseBackColor = True
        Me.btnBodyshop.Appearance.Options.UseFont = True
        Me.btnBodyshop.Appearance.Options.UseForeColor = True
        Me.btnBodyshop.DefaultButton = False
        Me.btnBodyshop.DmsDataControl = Nothing
        Me.btnBodyshop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBodyshop.Location = New System.Drawing.Point(648, 16)
        Me.btnBodyshop.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBodyshop.Name = "btnBodyshop"
        Me.btnBodyshop.Size = New System.Drawing.Size(75, 23)
        Me.btnBodyshop.TabIndex = 6
        Me.btnBodyshop.Text = "Pre-Estimate"
        Me.btnBodyshop.UseVisualStyleBackColor = False
        '
        'txtBodyshop
        '
        Me.txtBodyshop.AllowCreate = False
        Me.txtBodyshop.Amc = 2
        Me.txtBodyshop.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBodyshop.Appearance.Options.UseFont = True
        Me.txtBodyshop.CacheResults = False
        Me.txtBodyshop.DefaultValue = "1"
        Me.txtBodyshop.Description = New String() {"Customer to be Contacted", "Awaiting Recovery", "On-Site Awaiting Estimate"}
        Me.txtBodyshop.DmsDataControl = Nothing
        Me.txtBodyshop.DmsRecordName = "DiaryDate"
        Me.txtBodyshop.IsCompany = False
        Me.txtBodyshop.Location = New System.Drawing.Point(440, 16)
        Me.txtBodyshop.LookupAmc = "0"
        Me.txtBodyshop.LookupData = ""
        Me.txtBodyshop.LookupFileName = "PROFILE.TABLES"
        Me.txtBodyshop.LookupItemName = Nothing
        Me.txtBodyshop.Name = "txtBodyshop"
        Me.txtBodyshop.Size = New System.Drawing.Size(192, 24)
        Me.txtBodyshop.Svmc = 0
        Me.txtBodyshop.TabIndex = 7
        Me.txtBodyshop.Value = New String() {"1", "2", "3"}
        Me.txtBodyshop.Vmc = 0
        '
        'pnlLoadingC
        '
        Me.pnlLoadingC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlLoadingC.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlLoadingC.Location = New System.Drawing.Point(1, 348)
        Me.pnlLoadingC.Name = "pnlLoadingC"
        Me.pnlLoadingC.Size = New System.Drawing.Size(1348, 360)
        Me.pnlLoadingC.TabIndex = 8
        '
        'lblLoading
        '
        Me.lblLoading.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLoading.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblLoading.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoading.Appearance.Options.UseBackColor = True
        Me.lblLoading.Appearance.Options.UseFont = True
        Me.lblLoading.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblLoading.ImageAlign = Nothing
        Me.lblLoading.Location = New System.Drawing.Point(15, 321)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(169, 24)
        Me.lblLoading.TabIndex = 9
        Me.lblLoading.Text = "Daily Loading for ....."
        Me.lblLoading.TextAlign = "MiddleCenter"
        '
        'BtnAddNote
        '
        Me.BtnAddNote.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddNote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddNote.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddNote.Appearance.Options.UseBackColor = True
        Me.BtnAddNote.Appearance.Options.UseFont = True
        Me.BtnAddNote.Appearance.Options.UseForeColor = True
        Me.BtnAddNote.DefaultButton = False
        Me.BtnAddNote.DmsDataControl = Nothing
        Me.BtnAddNote.Enabled = False
        Me.BtnAddNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddNote.Location = New System.Drawing.Point(739, 16)
        Me.BtnAddNote.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddNote.Name = "BtnAddNote"
        Me.BtnAddNote.Size = New System.Drawing.Size(75, 23)
        Me.BtnAddNote.TabIndex = 10
        Me.BtnAddNote.Text = "Add Note"
        Me.BtnAddNote.UseVisualStyleBackColor = False
        Me.BtnAddNote.Visible = False
        '
        'TotalTimeLabel
        '
        Me.TotalTimeLabel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TotalTimeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalTimeLabel.ImageAlign = Nothing
        Me.TotalTimeLabel.Location = New System.Drawing.Point(889, 21)
        Me.TotalTimeLabel.Name = "TotalTimeLabel"
        Me.TotalTimeLabel.Size = New System.Drawing.Size(2, 15)
        Me.TotalTimeLabel.TabIndex = 11
        Me.TotalTimeLabel.TextAlign = Nothing
        '
        'DmsWeeklyDisplay
        '
        Me.DmsWeeklyDisplay.Amc = 0
        Me.DmsWeeklyDisplay.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsWeeklyDisplay.DmsDataControl = Nothing
        Me.DmsWeeklyDisplay.enabled = True
        Me.DmsWeeklyDisplay.FlatStyle = Nothing
        Me.DmsWeeklyDisplay.Location = New System.Drawing.Point(1240, 20)
        Me.DmsWeeklyDisplay.Name = "DmsWeeklyDisplay"
        Me.DmsWeeklyDisplay.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsWeeklyDisplay.Properties.Appearance.Options.UseFont = True
        Me.DmsWeeklyDisplay.Properties.Caption = "Weekly Display"
        Me.DmsWeeklyDisplay.RecordName = Nothing
        Me.DmsWeeklyDisplay.Size = New System.Drawing.Size(98, 19)
        Me.DmsWeeklyDisplay.Svmc = 0
        Me.DmsWeeklyDisplay.TabIndex = 12
        Me.DmsWeeklyDisplay.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsWeeklyDisplay.TextImageRelation = Nothing
        Me.DmsWeeklyDisplay.UseVisualStyleBackColor = False
        Me.DmsWeeklyDisplay.Vmc = 0
        '
        'DmsLoadingPrev
        '
        Me.DmsLoadingPrev.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsLoadingPrev.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsLoadingPrev.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsLoadingPrev.Appearance.Options.UseBackColor = True
        Me.DmsLoadingPrev.Appearance.Options.UseForeColor = True
        Me.DmsLoadingPrev.DefaultButton = False
        Me.DmsLoadingPrev.DmsDataControl = Nothing
        Me.DmsLoadingPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLoadingPrev.Location = New System.Drawing.Point(1238, 319)
        Me.DmsLoadingPrev.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsLoadingPrev.Name = "DmsLoadingPrev"
        Me.DmsLoadingPrev.Size = New System.Drawing.Size(47, 23)
        Me.DmsLoadingPrev.TabIndex = 13
        Me.DmsLoadingPrev.Text = "Prev"
        Me.DmsLoadingPrev.UseVisualStyleBackColor = False
        Me.DmsLoadingPrev.Visible = False
        '
        'DmsLoadingNext
        '
        Me.DmsLoadingNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsLoadingNext.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsLoadingNext.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsLoadingNext.Appearance.Options.UseBackColor = True
        Me.DmsLoadingNext.Appearance.Options.UseForeColor = True
        Me.DmsLoadingNext.DefaultButton = False
        Me.DmsLoadingNext.DmsDataControl = Nothing
        Me.DmsLoadingNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLoadingNext.Location = New System.Drawing.Point(1291, 319)
        Me.DmsLoadingNext.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsLoadingNext.Name = "DmsLoadingNext"
        Me.DmsLoadingNext.Size = New System.Drawing.Size(47, 23)
        Me.DmsLoadingNext.TabIndex = 14
        Me.DmsLoadingNext.Text = "Next"
        Me.DmsLoadingNext.UseVisualStyleBackColor = False
        Me.DmsLoadingNext.Visible = False
        '
        'btnRebuildDiary
        '
        Me.btnRebuildDiary.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRebuildDiary.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRebuildDiary.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRebuildDiary.Appearance.Options.UseBackColor = True
        Me.btnRebuildDiary.Appearance.Options.UseBorderColor = True
        Me.btnRebuildDiary.Appearance.Options.UseForeColor = True
        Me.btnRebuildDiary.Appearance.Options.UseTextOptions = True
        Me.btnRebuildDiary.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRebuildDiary.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRebuildDiary.AppearanceHovered.Options.UseBackColor = True
        Me.btnRebuildDiary.AppearanceHovered.Options.UseForeColor = True
        Me.btnRebuildDiary.DefaultButton = False
        Me.btnRebuildDiary.DmsDataControl = Nothing
        Me.btnRebuildDiary.Location = New System.Drawing.Point(1129, 17)
        Me.btnRebuildDiary.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRebuildDiary.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRebuildDiary.Name = "btnRebuildDiary"
        Me.btnRebuildDiary.Size = New System.Drawing.Size(75, 23)
        Me.btnRebuildDiary.TabIndex = 15
        Me.btnRebuildDiary.Text = "Rebuild Diary"
        Me.btnRebuildDiary.UseVisualStyleBackColor = False
        Me.btnRebuildDiary.Visible = False
        '
        'BtnDisplayDay
        '
        Me.BtnDisplayDay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDisplayDay.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnDisplayDay.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDisplayDay.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnDisplayDay.Appearance.Options.UseBackColor = True
        Me.BtnDisplayDay.Appearance.Options.UseFont = True
        Me.BtnDisplayDay.Appearance.Options.UseForeColor = True
        Me.BtnDisplayDay.DefaultButton = False
        Me.BtnDisplayDay.DmsDataControl = Nothing
        Me.BtnDisplayDay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDisplayDay.Location = New System.Drawing.Point(1129, 319)
        Me.BtnDisplayDay.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnDisplayDay.Name = "BtnDisplayDay"
        Me.BtnDisplayDay.Size = New System.Drawing.Size(75, 23)
        Me.BtnDisplayDay.TabIndex = 16
        Me.BtnDisplayDay.Text = "Display Day"
        Me.BtnDisplayDay.UseVisualStyleBackColor = False
        Me.BtnDisplayDay.Visible = False
        '
        'frmDiaryDisplay
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.BtnDisplayDay)
        Me.Controls.Add(Me.btnRebuildDiary)
        Me.Controls.Add(Me.DmsLoadingNext)
        Me.Controls.Add(Me.DmsLoadingPrev)
        Me.Controls.Add(Me.DmsWeeklyDisplay)
        Me.Controls.Add(Me.TotalTimeLabel)
        Me.Controls.Add(Me.BtnAddNote)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.pnlLoadingC)
        Me.Controls.Add(Me.txtBodyshop)
        Me.Controls.Add(Me.btnBodyshop)
        Me.Controls.Add(Me.btnReserveParts)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.lblBookingDate)
        Me.Controls.Add(Me.rptDiary)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDiaryDisplay.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmDiaryDisplay.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmDiaryDisplay"
        Me.Text = "Workshop Diary [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.rptDiary, 0)
        Me.Controls.SetChildIndex(Me.lblBookingDate, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnReserveParts, 0)
        Me.Controls.SetChildIndex(Me.btnBodyshop, 0)
        Me.Controls.SetChildIndex(Me.txtBodyshop, 0)
        Me.Controls.SetChildIndex(Me.pnlLoadingC, 0)
        Me.Controls.SetChildIndex(Me.lblLoading, 0)
        Me.Controls.SetChildIndex(Me.BtnAddNote, 0)
        Me.Controls.SetChildIndex(Me.TotalTimeLabel, 0)
        Me.Controls.SetChildIndex(Me.DmsWeeklyDisplay, 0)
        Me.Controls.SetChildIndex(Me.DmsLoadingPrev, 0)
        Me.Controls.SetChildIndex(Me.DmsLoadingNext, 0)
        Me.Controls.SetChildIndex(Me.btnRebuildDiary, 0)
        Me.Controls.SetChildIndex(Me.BtnDisplayDay, 0)
        CType(Me.pnlLoadingC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsWeeklyDisplay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
End Class
