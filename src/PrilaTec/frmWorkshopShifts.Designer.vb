<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkshopShifts
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)

    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkshopShifts))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.btnOk = New DorleVo.DmsButton()
        Me.MOTLabel = New System.Windows.Forms.Label()
        Me.MOTLimit = New DorleVo.DmsCheckBox()
        Me.MOTNumberBox = New DorleVo.DmsTextBox()
        Me.rptBankHolidays = New DorleVo.DmsReport()
        Me.lblBankHols = New DorleVo.DmsLabel()
        Me.btnBankHolSave = New DorleVo.DmsButton()
        Me.rptOpenDays = New DorleVo.DmsReport()
        Me.lblClosedDays = New DorleVo.DmsLabel()
        Me.btnSaveClosedDays = New DorleVo.DmsButton()
        CType(Me.MOTLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Monday"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Tuesday"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Wednesday"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Thursday"
        Me.Label4.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Friday"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 190)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Saturday"
        Me.Label6.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Sunday"
        Me.Label7.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(143, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Opening Hours"
        Me.Label8.TextAlign = Nothing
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(152, 30)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Shift"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Time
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
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(152, 62)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Shift"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Time
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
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
        Me.DmsTextBox3.Location = New System.Drawing.Point(152, 94)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Shift"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Time
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 4
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(152, 126)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Shift"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 4
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Time
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 5
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(152, 158)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Shift"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 5
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Time
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 6
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(152, 190)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Shift"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 6
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Time
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 7
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(152, 222)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "Shift"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 7
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Time
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnOk.Appearance.Options.UseBackColor = True
        Me.btnOk.Appearance.Options.UseFont = True
        Me.btnOk.Appearance.Options.UseForeColor = True
        Me.btnOk.DefaultButton = False
        Me.btnOk.DmsDataControl = Nothing
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(1331, 467)
        Me.btnOk.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 8
        Me.btnOk.Text = "Close"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'MOTLabel
        '
        Me.MOTLabel.AutoSize = True
        Me.MOTLabel.Location = New System.Drawing.Point(256, 73)
        Me.MOTLabel.Name = "MOTLabel"
        Me.MOTLabel.Size = New System.Drawing.Size(164, 13)
        Me.MOTLabel.TabIndex = 9
        Me.MOTLabel.Text = "Maximum MOTs Allowed Per Day"
        '
        'MOTLimit
        '
        Me.MOTLimit.Amc = 1
        Me.MOTLimit.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.MOTLimit.DmsDataControl = Nothing
        Me.MOTLimit.enabled = True
        Me.MOTLimit.FlatStyle = Nothing
        Me.MOTLimit.Location = New System.Drawing.Point(259, 34)
        Me.MOTLimit.Name = "MOTLimit"
        Me.MOTLimit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOTLimit.Properties.Appearance.Options.UseFont = True
        Me.MOTLimit.Properties.Caption = "Limit Number Of MOT's?"
        Me.MOTLimit.RecordName = "LimitMOTs"
        Me.MOTLimit.Size = New System.Drawing.Size(136, 19)
        Me.MOTLimit.Svmc = 0
        Me.MOTLimit.TabIndex = 10
        Me.MOTLimit.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.MOTLimit.TextImageRelation = Nothing
        Me.MOTLimit.UseVisualStyleBackColor = False
        Me.MOTLimit.Vmc = 0
        '
        'MOTNumberBox
        '
        Me.MOTNumberBox.AIPrompt = ""
        Me.MOTNumberBox.Amc = 2
        Me.MOTNumberBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MOTNumberBox.DmsDataControl = Nothing
        Me.MOTNumberBox.HintText = ""
        Me.MOTNumberBox.IsModified = False
        Me.MOTNumberBox.IsSage = False
        Me.MOTNumberBox.Location = New System.Drawing.Point(259, 94)
        Me.MOTNumberBox.MultiLine = False
        Me.MOTNumberBox.MultiLineSeperator = "ü"
        Me.MOTNumberBox.Name = "MOTNumberBox"
        Me.MOTNumberBox.Password = False
        Me.MOTNumberBox.ReadOnly = False
        Me.MOTNumberBox.RecordName = "LimitMOTs"
        Me.MOTNumberBox.SelectionStart = 0
        Me.MOTNumberBox.Size = New System.Drawing.Size(65, 24)
        Me.MOTNumberBox.Svmc = 0
        Me.MOTNumberBox.TabIndex = 11
        Me.MOTNumberBox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.MOTNumberBox.Vmc = 0
        Me.MOTNumberBox.WordWrap = False
        '
        'rptBankHolidays
        '
        Me.rptBankHolidays.AllowColumnMove = False
        Me.rptBankHolidays.AllowSort = False
        Me.rptBankHolidays.AllowUpdate = True
        Me.rptBankHolidays.AllowUpdateOnBlur = False
        Me.rptBankHolidays.AlternatingRows = False
        Me.rptBankHolidays.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptBankHolidays.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptBankHolidays.Appearance.Options.UseBorderColor = True
        Me.rptBankHolidays.Appearance.Options.UseFont = True
        Me.rptBankHolidays.AutoFilter = True
        Me.rptBankHolidays.CacheResults = False
        Me.rptBankHolidays.CaptionHeight = 0
        Me.rptBankHolidays.CollapseColor = System.Drawing.Color.Empty
        Me.rptBankHolidays.ComboBoxSource = Nothing
        Me.rptBankHolidays.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptBankHolidays.DataMember = ""
        Me.rptBankHolidays.DataSource = Nothing
        Me.rptBankHolidays.DataView = Nothing
        Me.rptBankHolidays.DisableDefaultRightClick = False
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = Nothing
        Me.rptBankHolidays.DmsDataControl = ClsDmsData1
        Me.rptBankHolidays.ExpandColor = System.Drawing.Color.Empty
        Me.rptBankHolidays.ExportInProgress = False
        Me.rptBankHolidays.FetchRowStyles = False
        Me.rptBankHolidays.FilterBar = False
        Me.rptBankHolidays.GroupBar = False
        Me.rptBankHolidays.GroupByCaption = Nothing
        Me.rptBankHolidays.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptBankHolidays.Heading = Nothing
        Me.rptBankHolidays.Location = New System.Drawing.Point(16, 290)
        Me.rptBankHolidays.LookupDataSource = Nothing
        Me.rptBankHolidays.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptBankHolidays.MarqueeStyle = Nothing
        Me.rptBankHolidays.MultiSelect = False
        Me.rptBankHolidays.Name = "rptBankHolidays"
        Me.rptBankHolidays.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptBankHolidays.ScrollTrack = False
        Me.rptBankHolidays.ShowSelectedCell = True
        Me.rptBankHolidays.Size = New System.Drawing.Size(400, 200)
        Me.rptBankHolidays.SourceDataView = Nothing
        Me.rptBankHolidays.TabIndex = 12
        Me.rptBankHolidays.ToolTipController = Nothing
        Me.rptBankHolidays.WrapCellPointer = False
        '
        'lblBankHols
        '
        Me.lblBankHols.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBankHols.ImageAlign = Nothing
        Me.lblBankHols.Location = New System.Drawing.Point(16, 270)
        Me.lblBankHols.Name = "lblBankHols"
        Me.lblBankHols.Size = New System.Drawing.Size(66, 13)
        Me.lblBankHols.TabIndex = 13
        Me.lblBankHols.Text = "Bank Holidays"
        Me.lblBankHols.TextAlign = Nothing
        '
        'btnBankHolSave
        '
        Me.btnBankHolSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnBankHolSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnBankHolSave.Appearance.Options.UseBackColor = True
        Me.btnBankHolSave.Appearance.Options.UseForeColor = True
        Me.btnBankHolSave.DefaultButton = False
        Me.btnBankHolSave.DmsDataControl = Nothing
        Me.btnBankHolSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBankHolSave.Location = New System.Drawing.Point(422, 290)
        Me.btnBankHolSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBankHolSave.Name = "btnBankHolSave"
        Me.btnBankHolSave.Size = New System.Drawing.Size(106, 23)
        Me.btnBankHolSave.TabIndex = 14
        Me.btnBankHolSave.Text = "Save Bank Holidays"
        Me.btnBankHolSave.UseVisualStyleBackColor = False
        '
        'rptOpenDays
        '
        Me.rptOpenDays.AllowColumnMove = True
        Me.rptOpenDays.AllowSort = True
        Me.rptOpenDays.AllowUpdate = True
        Me.rptOpenDays.AllowUpdateOnBlur = False
        Me.rptOpenDays.AlternatingRows = False
        Me.rptOpenDays.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptOpenDays.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptOpenDays.Appearance.Options.UseBorderColor = True
        Me.rptOpenDays.Appearance.Options.UseFont = True
        Me.rptOpenDays.AutoFilter = True
        Me.rptOpenDays.CacheResults = False
        Me.rptOpenDays.CaptionHeight = 0
        Me.rptOpenDays.CollapseColor = System.Drawing.Color.Empty
        Me.rptOpenDays.ComboBoxSource = Nothing
        Me.rptOpenDays.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptOpenDays.DataMember = ""
        Me.rptOpenDays.DataSource = Nothing
        Me.rptOpenDays.DataView = Nothing
        Me.rptOpenDays.DisableDefaultRightClick = False
        ClsDmsData2.NoEvents = False
        ClsDmsData2.OperatingSilent = False
        ClsDmsData2.SessionId = Nothing
        Me.rptOpenDays.DmsDataControl = ClsDmsData2
        Me.rptOpenDays.ExpandColor = System.Drawing.Color.Empty
        Me.rptOpenDays.ExportInProgress = False
        Me.rptOpenDays.FetchRowStyles = False
        Me.rptOpenDays.FilterBar = False
        Me.rptOpenDays.GroupBar = False
        Me.rptOpenDays.GroupByCaption = Nothing
        Me.rptOpenDays.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptOpenDays.Heading = Nothing
        Me.rptOpenDays.Location = New System.Drawing.Point(671, 290)
        Me.rptOpenDays.LookupDataSource = Nothing
        Me.rptOpenDays.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptOpenDays.MarqueeStyle = Nothing
        Me.rptOpenDays.MultiSelect = False
        Me.rptOpenDays.Name = "rptOpenDays"
        Me.rptOpenDays.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptOpenDays.ScrollTrack = False
        Me.rptOpenDays.ShowSelectedCell = True
        Me.rptOpenDays.Size = New System.Drawing.Size(400, 200)
        Me.rptOpenDays.SourceDataView = Nothing
        Me.rptOpenDays.TabIndex = 15
        Me.rptOpenDays.ToolTipController = Nothing
        Me.rptOpenDays.WrapCellPointer = False
        '
        'lblClosedDays
        '
        Me.lblClosedDays.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblClosedDays.ImageAlign = Nothing
        Me.lblClosedDays.Location = New System.Drawing.Point(671, 270)
        Me.lblClosedDays.Name = "lblClosedDays"
        Me.lblClosedDays.Size = New System.Drawing.Size(59, 13)
        Me.lblClosedDays.TabIndex = 16
        Me.lblClosedDays.Text = "Closed Days"
        Me.lblClosedDays.TextAlign = Nothing
        '
        'btnSaveClosedDays
        '
        Me.btnSaveClosedDays.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveClosedDays.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSaveClosedDays.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSaveClosedDays.Appearance.Options.UseBackColor = True
        Me.btnSaveClosedDays.Appearance.Options.UseBorderColor = True
        Me.btnSaveClosedDays.Appearance.Options.UseForeColor = True
        Me.btnSaveClosedDays.Appearance.Options.UseTextOptions = True
        Me.btnSaveClosedDays.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSaveClosedDays.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSaveClosedDays.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveClosedDays.AppearanceHovered.Options.UseForeColor = True
        Me.btnSaveClosedDays.DefaultButton = False
        Me.btnSaveClosedDays.DmsDataControl = Nothing
        Me.btnSaveClosedDays.Location = New System.Drawing.Point(1077, 290)
        Me.btnSaveClosedDays.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSaveClosedDays.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSaveClosedDays.Name = "btnSaveClosedDays"
        Me.btnSaveClosedDays.Size = New System.Drawing.Size(116, 23)
        Me.btnSaveClosedDays.TabIndex = 17
        Me.btnSaveClosedDays.Text = "Save Closed Days"
        Me.btnSaveClosedDays.UseVisualStyleBackColor = False
        '
        'frmWorkshopShifts
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1418, 502)
        Me.Controls.Add(Me.btnSaveClosedDays)
        Me.Controls.Add(Me.lblClosedDays)
        Me.Controls.Add(Me.rptOpenDays)
        Me.Controls.Add(Me.btnBankHolSave)
        Me.Controls.Add(Me.lblBankHols)
        Me.Controls.Add(Me.rptBankHolidays)
        Me.Controls.Add(Me.MOTNumberBox)
        Me.Controls.Add(Me.MOTLimit)
        Me.Controls.Add(Me.MOTLabel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.DmsTextBox7)
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmWorkshopShifts.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmWorkshopShifts.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmWorkshopShifts"
        Me.Text = "Workshop Shifts [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox7, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.MOTLabel, 0)
        Me.Controls.SetChildIndex(Me.MOTLimit, 0)
        Me.Controls.SetChildIndex(Me.MOTNumberBox, 0)
        Me.Controls.SetChildIndex(Me.rptBankHolidays, 0)
        Me.Controls.SetChildIndex(Me.lblBankHols, 0)
        Me.Controls.SetChildIndex(Me.btnBankHolSave, 0)
        Me.Controls.SetChildIndex(Me.rptOpenDays, 0)
        Me.Controls.SetChildIndex(Me.lblClosedDays, 0)
        Me.Controls.SetChildIndex(Me.btnSaveClosedDays, 0)
        CType(Me.MOTLimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
    Friend WithEvents MOTLabel As System.Windows.Forms.Label
    Friend WithEvents MOTLimit As DorleVo.DmsCheckBox
    Friend WithEvents MOTNumberBox As DorleVo.DmsTextBox
    Friend WithEvents rptBankHolidays As DorleVo.DmsReport
    Friend WithEvents lblBankHols As DorleVo.DmsLabel
    Friend WithEvents btnBankHolSave As DorleVo.DmsButton
    Friend WithEvents rptOpenDays As DorleVo.DmsReport
    Friend WithEvents lblClosedDays As DorleVo.DmsLabel
    Friend WithEvents btnSaveClosedDays As DorleVo.DmsButton
    Friend WithEvents btnOk As DorleVo.DmsButton
End Class
