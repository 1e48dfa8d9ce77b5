Partial Class frmClockCard
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClockCard))
        Me.btnNextWeek = New DorleVo.DmsButton()
        Me.btnPreWeek = New DorleVo.DmsButton()
        Me.btnUpdateTech = New DorleVo.DmsButton()
        Me.btnDisplay = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.txtTechNo = New DorleVo.DmsLookup()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tblDay1 = New DorleVo.DmsTable()
        Me.tblDay7 = New DorleVo.DmsTable()
        Me.tblDay6 = New DorleVo.DmsTable()
        Me.tblDay5 = New DorleVo.DmsTable()
        Me.tblDay4 = New DorleVo.DmsTable()
        Me.tblDay3 = New DorleVo.DmsTable()
        Me.tblDay2 = New DorleVo.DmsTable()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.DmsTextBox25 = New DorleVo.DmsTextBox()
        Me.DmsTextBox26 = New DorleVo.DmsTextBox()
        Me.DmsTextBox27 = New DorleVo.DmsTextBox()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.tableClockings = New DorleVo.DmsTable()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.DmsTextBox37 = New DorleVo.DmsTextBox()
        Me.DmsTextBox38 = New DorleVo.DmsTextBox()
        Me.DmsTextBox39 = New DorleVo.DmsTextBox()
        Me.DmsTextBox40 = New DorleVo.DmsTextBox()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabClock = New DevExpress.XtraTab.XtraTabPage()
        Me.tabInvoice = New DevExpress.XtraTab.XtraTabPage()
        Me.tableInvoice = New DorleVo.DmsTable()
        Me.DmsTextBox41 = New DorleVo.DmsTextBox()
        Me.DmsTextBox42 = New DorleVo.DmsTextBox()
        Me.DmsTextBox43 = New DorleVo.DmsTextBox()
        Me.DmsTextBox44 = New DorleVo.DmsTextBox()
        Me.DmsTextBox45 = New DorleVo.DmsTextBox()
        Me.DmsTextBox46 = New DorleVo.DmsTextBox()
        Me.DmsTextBox47 = New DorleVo.DmsTextBox()
        Me.DmsTextBox48 = New DorleVo.DmsTextBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.DmsTextBox49 = New DorleVo.DmsTextBox()
        Me.DmsTextBox50 = New DorleVo.DmsTextBox()
        Me.DmsTextBox51 = New DorleVo.DmsTextBox()
        Me.DmsTextBox52 = New DorleVo.DmsTextBox()
        Me.DmsTextBox53 = New DorleVo.DmsTextBox()
        Me.DmsTextBox54 = New DorleVo.DmsTextBox()
        Me.DmsTextBox55 = New DorleVo.DmsTextBox()
        Me.DmsTextBox56 = New DorleVo.DmsTextBox()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.DmsTextBox57 = New DorleVo.DmsTextBox()
        Me.DmsTextBox58 = New DorleVo.DmsTextBox()
        Me.DmsTextBox59 = New DorleVo.DmsTextBox()
        Me.DmsTextBox60 = New DorleVo.DmsTextBox()
        Me.DmsTextBox61 = New DorleVo.DmsTextBox()
        Me.DmsTextBox62 = New DorleVo.DmsTextBox()
        Me.DmsTextBox63 = New DorleVo.DmsTextBox()
        Me.DmsTextBox64 = New DorleVo.DmsTextBox()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.btnUpdate = New DorleVo.DmsButton()
        Me.btnPrint = New DorleVo.DmsButton()
        Me.btnAddClockLine = New DorleVo.DmsButton()
        Me.DmsTextBox65 = New DorleVo.DmsTextBox()
        Me.DmsTextBox66 = New DorleVo.DmsTextBox()
        Me.DmsTextBox67 = New DorleVo.DmsTextBox()
        Me.DmsTextBox68 = New DorleVo.DmsTextBox()
        Me.DmsTextBox69 = New DorleVo.DmsTextBox()
        Me.DmsTextBox70 = New DorleVo.DmsTextBox()
        Me.DmsTextBox71 = New DorleVo.DmsTextBox()
        Me.DmsTextBox72 = New DorleVo.DmsTextBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.btnAddNonProductive = New DorleVo.DmsButton()
        Me.btnDeleteLine = New DorleVo.DmsButton()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox80 = New DorleVo.DmsTextBox()
        Me.DmsTextBox73 = New DorleVo.DmsTextBox()
        Me.DmsTextBox74 = New DorleVo.DmsTextBox()
        Me.DmsTextBox75 = New DorleVo.DmsTextBox()
        Me.DmsTextBox76 = New DorleVo.DmsTextBox()
        Me.DmsTextBox77 = New DorleVo.DmsTextBox()
        Me.DmsTextBox78 = New DorleVo.DmsTextBox()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.DmsTextBox79 = New DorleVo.DmsTextBox()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.btnViewBonus = New DorleVo.DmsButton()
        Me.grpClockings = New DorleVo.DmsGroupControl()
        Me.lblSignedOff = New DorleVo.DmsLabel()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.BtnAddClocking7 = New DorleVo.DmsButton()
        Me.BtnAddClocking6 = New DorleVo.DmsButton()
        Me.BtnAddClocking5 = New DorleVo.DmsButton()
        Me.BtnAddClocking4 = New DorleVo.DmsButton()
        Me.BtnAddClocking3 = New DorleVo.DmsButton()
        Me.BtnAddClocking2 = New DorleVo.DmsButton()
        Me.BtnAddClocking1 = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabClock.SuspendLayout()
        Me.tabInvoice.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grpClockings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpClockings.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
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
        'btnNextWeek
        '
        Me.btnNextWeek.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNextWeek.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextWeek.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNextWeek.Appearance.Options.UseBackColor = True
        Me.btnNextWeek.Appearance.Options.UseFont = True
        Me.btnNextWeek.Appearance.Options.UseForeColor = True
        Me.btnNextWeek.DefaultButton = False
        Me.btnNextWeek.DmsDataControl = Nothing
        Me.btnNextWeek.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNextWeek.Location = New System.Drawing.Point(665, 20)
        Me.btnNextWeek.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNextWeek.Name = "btnNextWeek"
        Me.btnNextWeek.Size = New System.Drawing.Size(40, 23)
        Me.btnNextWeek.TabIndex = 7
        Me.btnNextWeek.Text = "+7"
        Me.btnNextWeek.UseVisualStyleBackColor = False
        '
        'btnPreWeek
        '
        Me.btnPreWeek.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPreWeek.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreWeek.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPreWeek.Appearance.Options.UseBackColor = True
        Me.btnPreWeek.Appearance.Options.UseFont = True
        Me.btnPreWeek.Appearance.Options.UseForeColor = True
        Me.btnPreWeek.DefaultButton = False
        Me.btnPreWeek.DmsDataControl = Nothing
        Me.btnPreWeek.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPreWeek.Location = New System.Drawing.Point(505, 20)
        Me.btnPreWeek.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPreWeek.Name = "btnPreWeek"
        Me.btnPreWeek.Size = New System.Drawing.Size(40, 23)
        Me.btnPreWeek.TabIndex = 6
        Me.btnPreWeek.Text = "-7"
        Me.btnPreWeek.UseVisualStyleBackColor = False
        '
        'btnUpdateTech
        '
        Me.btnUpdateTech.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateTech.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateTech.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateTech.Appearance.Options.UseBackColor = True
        Me.btnUpdateTech.Appearance.Options.UseFont = True
        Me.btnUpdateTech.Appearance.Options.UseForeColor = True
        Me.btnUpdateTech.DefaultButton = False
        Me.btnUpdateTech.DmsDataControl = Nothing
        Me.btnUpdateTech.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateTech.Location = New System.Drawing.Point(345, 20)
        Me.btnUpdateTech.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdateTech.Name = "btnUpdateTech"
        Me.btnUpdateTech.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdateTech.TabIndex = 2
        Me.btnUpdateTech.Text = "Update"
        Me.btnUpdateTech.UseVisualStyleBackColor = False
        '
        'btnDisplay
        '
        Me.btnDisplay.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDisplay.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnDisplay.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDisplay.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDisplay.Appearance.Options.UseBackColor = True
        Me.btnDisplay.Appearance.Options.UseBorderColor = True
        Me.btnDisplay.Appearance.Options.UseFont = True
        Me.btnDisplay.Appearance.Options.UseForeColor = True
        Me.btnDisplay.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnDisplay.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnDisplay.AppearanceHovered.Options.UseBackColor = True
        Me.btnDisplay.AppearanceHovered.Options.UseForeColor = True
        Me.btnDisplay.DefaultButton = True
        Me.btnDisplay.DmsDataControl = Nothing
        Me.btnDisplay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDisplay.Location = New System.Drawing.Point(820, 18)
        Me.btnDisplay.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(75, 27)
        Me.btnDisplay.TabIndex = 4
        Me.btnDisplay.Text = "Display"
        Me.btnDisplay.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(553, 20)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "ClockCard"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 3
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date_Renamed
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'txtTechNo
        '
        Me.txtTechNo.AllowCreate = False
        Me.txtTechNo.Amc = 1
        Me.txtTechNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTechNo.Appearance.Options.UseFont = True
        Me.txtTechNo.CacheResults = False
        Me.txtTechNo.DefaultValue = Nothing
        Me.txtTechNo.Description = Nothing
        Me.txtTechNo.DmsDataControl = Nothing
        Me.txtTechNo.DmsRecordName = "ClockCard"
        Me.txtTechNo.IsCompany = False
        Me.txtTechNo.Location = New System.Drawing.Point(121, 20)
        Me.txtTechNo.LookupAmc = "1"
        Me.txtTechNo.LookupData = ""
        Me.txtTechNo.LookupFileName = "FUNCTIONS"
        Me.txtTechNo.LookupItemName = "WIN.WORKS.TECHNICIANS.LIST"
        Me.txtTechNo.Name = "txtTechNo"
        Me.txtTechNo.Size = New System.Drawing.Size(216, 24)
        Me.txtTechNo.Svmc = 0
        Me.txtTechNo.TabIndex = 1
        Me.txtTechNo.Value = Nothing
        Me.txtTechNo.Vmc = 0
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(467, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Date"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(17, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Technician No"
        Me.Label1.TextAlign = Nothing
        '
        'tblDay1
        '
        Me.tblDay1.AllowManualSort = False
        Me.tblDay1.AllowMultiSelect = False
        Me.tblDay1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay1.Appearance.Options.UseFont = True
        Me.tblDay1.Backcolor = System.Drawing.Color.Empty
        Me.tblDay1.CacheResults = False
        Me.tblDay1.Checked = False
        Me.tblDay1.Cols = 0
        Me.tblDay1.ColumnAutoSize = True
        Me.tblDay1.DmsDataControl = Nothing
        Me.tblDay1.Location = New System.Drawing.Point(70, 53)
        Me.tblDay1.Name = "tblDay1"
        Me.tblDay1.NoRefresh = False
        Me.tblDay1.Size = New System.Drawing.Size(132, 61)
        Me.tblDay1.TabIndex = 2
        Me.tblDay1.TableStyle = DorleVo.DmsTable.Style.Style1
        '
        'tblDay7
        '
        Me.tblDay7.AllowManualSort = False
        Me.tblDay7.AllowMultiSelect = False
        Me.tblDay7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay7.Appearance.Options.UseFont = True
        Me.tblDay7.Backcolor = System.Drawing.Color.Empty
        Me.tblDay7.CacheResults = False
        Me.tblDay7.Checked = False
        Me.tblDay7.Cols = 0
        Me.tblDay7.ColumnAutoSize = True
        Me.tblDay7.DmsDataControl = Nothing
        Me.tblDay7.Location = New System.Drawing.Point(958, 53)
        Me.tblDay7.Name = "tblDay7"
        Me.tblDay7.NoRefresh = False
        Me.tblDay7.Size = New System.Drawing.Size(132, 61)
        Me.tblDay7.TabIndex = 3
        Me.tblDay7.TableStyle = DorleVo.DmsTable.Style.Style1
        '
        'tblDay6
        '
        Me.tblDay6.AllowManualSort = False
        Me.tblDay6.AllowMultiSelect = False
        Me.tblDay6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay6.Appearance.Options.UseFont = True
        Me.tblDay6.Backcolor = System.Drawing.Color.Empty
        Me.tblDay6.CacheResults = False
        Me.tblDay6.Checked = False
        Me.tblDay6.Cols = 0
        Me.tblDay6.ColumnAutoSize = True
        Me.tblDay6.DmsDataControl = Nothing
        Me.tblDay6.Location = New System.Drawing.Point(810, 53)
        Me.tblDay6.Name = "tblDay6"
        Me.tblDay6.NoRefresh = False
        Me.tblDay6.Size = New System.Drawing.Size(132, 61)
        Me.tblDay6.TabIndex = 4
        Me.tblDay6.TableStyle = DorleVo.DmsTable.Style.Style1
        '
        'tblDay5
        '
        Me.tblDay5.AllowManualSort = False
        Me.tblDay5.AllowMultiSelect = False
        Me.tblDay5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay5.Appearance.Options.UseFont = True
        Me.tblDay5.Backcolor = System.Drawing.Color.Empty
        Me.tblDay5.CacheResults = False
        Me.tblDay5.Checked = False
        Me.tblDay5.Cols = 0
        Me.tblDay5.ColumnAutoSize = True
        Me.tblDay5.DmsDataControl = Nothing
        Me.tblDay5.Location = New System.Drawing.Point(662, 53)
        Me.tblDay5.Name = "tblDay5"
        Me.tblDay5.NoRefresh = False
        Me.tblDay5.Size = New System.Drawing.Size(132, 61)
        Me.tblDay5.TabIndex = 5
        Me.tblDay5.TableStyle = DorleVo.DmsTable.Style.Style1
        '
        'tblDay4
        '
        Me.tblDay4.AllowManualSort = False
        Me.tblDay4.AllowMultiSelect = False
        Me.tblDay4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay4.Appearance.Options.UseFont = True
        Me.tblDay4.Backcolor = System.Drawing.Color.Empty
        Me.tblDay4.CacheResults = False
        Me.tblDay4.Checked = False
        Me.tblDay4.Cols = 0
        Me.tblDay4.ColumnAutoSize = True
        Me.tblDay4.DmsDataControl = Nothing
        Me.tblDay4.Location = New System.Drawing.Point(514, 53)
        Me.tblDay4.Name = "tblDay4"
        Me.tblDay4.NoRefresh = False
        Me.tblDay4.Size = New System.Drawing.Size(132, 61)
        Me.tblDay4.TabIndex = 6
        Me.tblDay4.TableStyle = DorleVo.DmsTable.Style.Style1
        '
        'tblDay3
        '
        Me.tblDay3.AllowManualSort = False
        Me.tblDay3.AllowMultiSelect = False
        Me.tblDay3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay3.Appearance.Options.UseFont = True
        Me.tblDay3.Backcolor = System.Drawing.Color.Empty
        Me.tblDay3.CacheResults = False
        Me.tblDay3.Checked = False
        Me.tblDay3.Cols = 0
        Me.tblDay3.ColumnAutoSize = True
        Me.tblDay3.DmsDataControl = Nothing
        Me.tblDay3.Location = New System.Drawing.Point(366, 53)
        Me.tblDay3.Name = "tblDay3"
        Me.tblDay3.NoRefresh = False
        Me.tblDay3.Size = New System.Drawing.Size(132, 61)
        Me.tblDay3.TabIndex = 7
        Me.tblDay3.TableStyle = DorleVo.DmsTable.Style.Style1
        '
        'tblDay2
        '
        Me.tblDay2.AllowManualSort = False
        Me.tblDay2.AllowMultiSelect = False
        Me.tblDay2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay2.Appearance.Options.UseFont = True
        Me.tblDay2.Backcolor = System.Drawing.Color.Empty
        Me.tblDay2.CacheResults = False
        Me.tblDay2.Checked = False
        Me.tblDay2.Cols = 0
        Me.tblDay2.ColumnAutoSize = True
        Me.tblDay2.DmsDataControl = Nothing
        Me.tblDay2.Location = New System.Drawing.Point(218, 53)
        Me.tblDay2.Name = "tblDay2"
        Me.tblDay2.NoRefresh = False
        Me.tblDay2.Size = New System.Drawing.Size(132, 61)
        Me.tblDay2.TabIndex = 8
        Me.tblDay2.TableStyle = DorleVo.DmsTable.Style.Style1
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Appearance.Options.UseFont = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(112, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Monday"
        Me.Label3.TextAlign = CType("MiddleRight", String)
        '
        'Label4
        '
        Me.Label4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Appearance.Options.UseFont = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(257, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Tuesday"
        Me.Label4.TextAlign = CType("MiddleRight", String)
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Appearance.Options.UseFont = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(395, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Wednesday"
        Me.Label5.TextAlign = CType("MiddleRight", String)
        '
        'Label6
        '
        Me.Label6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Appearance.Options.UseFont = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(552, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Thursday"
        Me.Label6.TextAlign = CType("MiddleRight", String)
        '
        'Label7
        '
        Me.Label7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Appearance.Options.UseFont = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(709, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Friday"
        Me.Label7.TextAlign = CType("MiddleRight", String)
        '
        'Label8
        '
        Me.Label8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Appearance.Options.UseFont = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(849, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Saturday"
        Me.Label8.TextAlign = CType("MiddleRight", String)
        '
        'Label9
        '
        Me.Label9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Appearance.Options.UseFont = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(1001, 139)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 16)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Sunday"
        Me.Label9.TextAlign = CType("MiddleRight", String)
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(70, 34)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "ClockCardDetails"
        Me.DmsTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(82, 18)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 16
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Date_Renamed
        Me.DmsTextBox2.Vmc = 1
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
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(218, 34)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "ClockCardDetails"
        Me.DmsTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(82, 18)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 17
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Date_Renamed
        Me.DmsTextBox3.Vmc = 2
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 3
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(366, 34)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "ClockCardDetails"
        Me.DmsTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(82, 18)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 18
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Date_Renamed
        Me.DmsTextBox4.Vmc = 3
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 3
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(514, 34)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "ClockCardDetails"
        Me.DmsTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(82, 18)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 19
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Date_Renamed
        Me.DmsTextBox5.Vmc = 4
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 3
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(662, 34)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "ClockCardDetails"
        Me.DmsTextBox6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(82, 18)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 20
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Date_Renamed
        Me.DmsTextBox6.Vmc = 5
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 3
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(810, 34)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "ClockCardDetails"
        Me.DmsTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(82, 18)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 21
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Date_Renamed
        Me.DmsTextBox7.Vmc = 6
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 3
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(958, 34)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "ClockCardDetails"
        Me.DmsTextBox8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox8.SelectionStart = CType(0, Object)
        Me.DmsTextBox8.Size = New System.Drawing.Size(82, 18)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 22
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Date_Renamed
        Me.DmsTextBox8.Vmc = 7
        Me.DmsTextBox8.WordWrap = False
        '
        'Label10
        '
        Me.Label10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Appearance.Options.UseFont = True
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(11, 163)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 12)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Attendance"
        Me.Label10.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Appearance.Options.UseFont = True
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(11, 185)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 12)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "On Jobs"
        Me.Label11.TextAlign = Nothing
        '
        'Label12
        '
        Me.Label12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Appearance.Options.UseFont = True
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(11, 207)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 12)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Non Prod."
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 6
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(112, 160)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "ClockCardDetails"
        Me.DmsTextBox9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 26
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox9.Vmc = 1
        Me.DmsTextBox9.WordWrap = False
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 6
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(261, 161)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "ClockCardDetails"
        Me.DmsTextBox10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox10.SelectionStart = CType(0, Object)
        Me.DmsTextBox10.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 27
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox10.Vmc = 2
        Me.DmsTextBox10.WordWrap = False
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 6
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(409, 161)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "ClockCardDetails"
        Me.DmsTextBox11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox11.SelectionStart = CType(0, Object)
        Me.DmsTextBox11.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 28
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox11.Vmc = 3
        Me.DmsTextBox11.WordWrap = False
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 6
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(557, 161)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "ClockCardDetails"
        Me.DmsTextBox12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox12.SelectionStart = CType(0, Object)
        Me.DmsTextBox12.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 29
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox12.Vmc = 4
        Me.DmsTextBox12.WordWrap = False
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 6
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(705, 161)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "ClockCardDetails"
        Me.DmsTextBox13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox13.SelectionStart = CType(0, Object)
        Me.DmsTextBox13.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 30
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox13.Vmc = 5
        Me.DmsTextBox13.WordWrap = False
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 6
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
