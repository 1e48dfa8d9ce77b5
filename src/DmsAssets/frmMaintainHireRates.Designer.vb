<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaintainHireRates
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintainHireRates))
        Dim ClsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim ClsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtGroup = New DorleVo.DmsLookup()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.btnLoad = New DorleVo.DmsButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnAddLine = New DorleVo.DmsButton()
        Me.btnDeleteLine = New DorleVo.DmsButton()
        Me.rptRates = New DorleVo.DmsReport()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.txtCdwHour = New DorleVo.DmsLookup()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.txtCdw = New DorleVo.DmsLookup()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.tblExtras = New DorleVo.DmsTable()
        Me.btnSave = New DorleVo.DmsButton()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rptSupplementRate = New DorleVo.DmsReport()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btnDeleteSupplement = New DorleVo.DmsButton()
        Me.btnAddSupplement = New DorleVo.DmsButton()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 832)
        Me.StatusBar1.Size = New System.Drawing.Size(968, 24)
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtGroup)
        Me.GroupBox1.Controls.Add(Me.DmsLookup1)
        Me.GroupBox1.Controls.Add(Me.btnLoad)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1148, 70)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hire Rate Plan to Maintain"
        '
        'txtGroup
        '
        Me.txtGroup.AllowCreate = True
        Me.txtGroup.Amc = 2
        Me.txtGroup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup.Appearance.Options.UseFont = True
        Me.txtGroup.DefaultValue = "1"
        Me.txtGroup.Description = Nothing
        Me.txtGroup.DmsDataControl = Nothing
        Me.txtGroup.DmsRecordName = "Id"
        Me.txtGroup.IsCompany = False
        Me.txtGroup.Location = New System.Drawing.Point(477, 32)
        Me.txtGroup.LookupAmc = "1"
        Me.txtGroup.LookupFileName = "PROFILE.TABLES"
        Me.txtGroup.LookupItemName = "HSGROUPS"
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.Size = New System.Drawing.Size(344, 24)
        Me.txtGroup.Svmc = 0
        Me.txtGroup.TabIndex = 4
        Me.txtGroup.Value = Nothing
        Me.txtGroup.Vmc = 0
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = True
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Id"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(120, 32)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "HIRE.PLAN.CODE"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(249, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 3
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'btnLoad
        '
        Me.btnLoad.DefaultButton = False
        Me.btnLoad.DmsDataControl = Nothing
        Me.btnLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoad.Location = New System.Drawing.Point(827, 32)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnLoad.TabIndex = 2
        Me.btnLoad.Text = "Load"
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(375, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Group Code"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Plan Code"
        Me.Label1.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnAddLine)
        Me.GroupBox2.Controls.Add(Me.btnDeleteLine)
        Me.GroupBox2.Controls.Add(Me.rptRates)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox14)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.txtCdwHour)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox12)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtCdw)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 84)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(928, 249)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tariff"
        '
        'btnAddLine
        '
        Me.btnAddLine.DefaultButton = False
        Me.btnAddLine.DmsDataControl = Nothing
        Me.btnAddLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddLine.Location = New System.Drawing.Point(836, 132)
        Me.btnAddLine.Name = "btnAddLine"
        Me.btnAddLine.Size = New System.Drawing.Size(75, 23)
        Me.btnAddLine.TabIndex = 35
        Me.btnAddLine.Text = "Add"
        Me.btnAddLine.UseVisualStyleBackColor = False
        '
        'btnDeleteLine
        '
        Me.btnDeleteLine.DefaultButton = False
        Me.btnDeleteLine.DmsDataControl = Nothing
        Me.btnDeleteLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteLine.Location = New System.Drawing.Point(836, 94)
        Me.btnDeleteLine.Name = "btnDeleteLine"
        Me.btnDeleteLine.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteLine.TabIndex = 34
        Me.btnDeleteLine.Text = "Delete"
        Me.btnDeleteLine.UseVisualStyleBackColor = False
        '
        'rptRates
        '
        Me.rptRates.AllowColumnMove = True
        Me.rptRates.AllowSort = True
        Me.rptRates.AllowUpdate = False
        Me.rptRates.AllowUpdateOnBlur = False
        Me.rptRates.AlternatingRows = False
        Me.rptRates.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptRates.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptRates.Appearance.Options.UseBorderColor = True
        Me.rptRates.Appearance.Options.UseFont = True
        Me.rptRates.AutoFilter = True
        Me.rptRates.CaptionHeight = 0
        Me.rptRates.CollapseColor = System.Drawing.Color.Empty
        Me.rptRates.ComboBoxSource = Nothing
        Me.rptRates.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptRates.DataMember = ""
        Me.rptRates.DataSource = Nothing
        Me.rptRates.DataView = Nothing
        ClsDmsData1.NoEvents = False
        ClsDmsData1.OperatingSilent = False
        ClsDmsData1.SessionId = ""
        Me.rptRates.DmsDataControl = ClsDmsData1
        Me.rptRates.ExpandColor = System.Drawing.Color.Empty
        Me.rptRates.ExportInProgress = False
        Me.rptRates.FetchRowStyles = False
        Me.rptRates.FilterBar = False
        Me.rptRates.GroupBar = False
        Me.rptRates.GroupByCaption = Nothing
        Me.rptRates.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptRates.Heading = Nothing
        Me.rptRates.Location = New System.Drawing.Point(9, 16)
        Me.rptRates.LookupDataSource = Nothing
        Me.rptRates.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptRates.MarqueeStyle = Nothing
        Me.rptRates.MultiSelect = False
        Me.rptRates.Name = "rptRates"
        Me.rptRates.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptRates.ScrollTrack = False
        Me.rptRates.ShowSelectedCell = True
        Me.rptRates.Size = New System.Drawing.Size(812, 145)
        Me.rptRates.SourceDataView = Nothing
        Me.rptRates.TabIndex = 32
        Me.rptRates.ToolTipController = Nothing
        Me.rptRates.WrapCellPointer = False
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 15
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(694, 197)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "RateTable"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 31
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.[Integer]
        Me.DmsTextBox14.Vmc = 0
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(582, 197)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 13)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "Free Miles per day"
        Me.Label18.TextAlign = Nothing
        '
        'txtCdwHour
        '
        Me.txtCdwHour.AllowCreate = False
        Me.txtCdwHour.Amc = 14
        Me.txtCdwHour.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCdwHour.Appearance.Options.UseFont = True
        Me.txtCdwHour.DefaultValue = Nothing
        Me.txtCdwHour.Description = Nothing
        Me.txtCdwHour.DmsDataControl = Nothing
        Me.txtCdwHour.DmsRecordName = "RateTable"
        Me.txtCdwHour.IsCompany = False
        Me.txtCdwHour.Location = New System.Drawing.Point(435, 137)
        Me.txtCdwHour.LookupAmc = "1"
        Me.txtCdwHour.LookupFileName = "PROFILE.TABLES"
        Me.txtCdwHour.LookupItemName = Nothing
        Me.txtCdwHour.Name = "txtCdwHour"
        Me.txtCdwHour.Size = New System.Drawing.Size(152, 24)
        Me.txtCdwHour.Svmc = 0
        Me.txtCdwHour.TabIndex = 27
        Me.txtCdwHour.Value = Nothing
        Me.txtCdwHour.Vmc = 0
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(323, 137)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 13)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "CDW per hour?"
        Me.Label16.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 12
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(694, 167)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "RateTable"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 25
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.[Integer]
        Me.DmsTextBox12.Vmc = 0
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(522, 167)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(148, 13)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Min hours to charge on <1 day"
        Me.Label15.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 11
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(435, 167)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "RateTable"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 21
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.[Integer]
        Me.DmsTextBox10.Vmc = 0
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(243, 167)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(126, 13)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "No of hours to charge day"
        Me.Label13.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 10
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(155, 167)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "RateTable"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 19
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.[Integer]
        Me.DmsTextBox9.Vmc = 0
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(9, 169)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 13)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "No of Days to charge week"
        Me.Label12.TextAlign = Nothing
        '
        'txtCdw
        '
        Me.txtCdw.AllowCreate = False
        Me.txtCdw.Amc = 7
        Me.txtCdw.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCdw.Appearance.Options.UseFont = True
        Me.txtCdw.DefaultValue = Nothing
        Me.txtCdw.Description = Nothing
        Me.txtCdw.DmsDataControl = Nothing
        Me.txtCdw.DmsRecordName = "RateTable"
        Me.txtCdw.IsCompany = False
        Me.txtCdw.Location = New System.Drawing.Point(152, 137)
        Me.txtCdw.LookupAmc = "1"
        Me.txtCdw.LookupFileName = "PROFILE.TABLES"
        Me.txtCdw.LookupItemName = Nothing
        Me.txtCdw.Name = "txtCdw"
        Me.txtCdw.Size = New System.Drawing.Size(152, 24)
        Me.txtCdw.Svmc = 0
        Me.txtCdw.TabIndex = 15
        Me.txtCdw.Value = Nothing
        Me.txtCdw.Vmc = 0
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(9, 137)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "CDW?"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 6
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(435, 197)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "RateTable"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 13
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox6.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(323, 197)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Mileage (ppm)"
        Me.Label8.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 5
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(155, 197)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "RateTable"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 11
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox5.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(6, 199)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Fuel (per litre)"
        Me.Label7.TextAlign = Nothing
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnDelete)
        Me.GroupBox3.Controls.Add(Me.btnAdd)
        Me.GroupBox3.Controls.Add(Me.tblExtras)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 339)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(717, 193)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Extras (table is for Plan - not per group)"
        '
        'btnDelete
        '
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.DmsDataControl = Nothing
        Me.btnDelete.Enabled = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(626, 162)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.DmsDataControl = Nothing
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(626, 132)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 24)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'tblExtras
        '
        Me.tblExtras.AllowManualSort = False
        Me.tblExtras.AllowMultiSelect = False
        Me.tblExtras.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblExtras.Backcolor = System.Drawing.Color.Empty
        Me.tblExtras.Checked = False
        Me.tblExtras.Cols = 0
        Me.tblExtras.ColumnAutoSize = True
        Me.tblExtras.DmsDataControl = Nothing
        Me.tblExtras.Location = New System.Drawing.Point(8, 19)
        Me.tblExtras.Name = "tblExtras"
        Me.tblExtras.NoRefresh = False
        Me.tblExtras.Size = New System.Drawing.Size(612, 166)
        Me.tblExtras.TabIndex = 0
        Me.tblExtras.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'btnSave
        '
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.Enabled = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(975, 660)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(16, 576)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Default Deposit (global)"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 1
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(247, 576)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Deposit"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 18
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox8.Vmc = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rptSupplementRate)
        Me.GroupBox4.Controls.Add(Me.GroupBox8)
        Me.GroupBox4.Location = New System.Drawing.Point(753, 350)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(198, 174)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Days for Supplement"
        '
        'rptSupplementRate
        '
        Me.rptSupplementRate.AllowColumnMove = True
        Me.rptSupplementRate.AllowSort = True
        Me.rptSupplementRate.AllowUpdate = False
        Me.rptSupplementRate.AllowUpdateOnBlur = False
        Me.rptSupplementRate.AlternatingRows = False
        Me.rptSupplementRate.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptSupplementRate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSupplementRate.Appearance.Options.UseBorderColor = True
        Me.rptSupplementRate.Appearance.Options.UseFont = True
        Me.rptSupplementRate.AutoFilter = True
        Me.rptSupplementRate.CaptionHeight = 0
        Me.rptSupplementRate.CollapseColor = System.Drawing.Color.Empty
        Me.rptSupplementRate.ComboBoxSource = Nothing
        Me.rptSupplementRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSupplementRate.DataMember = ""
        Me.rptSupplementRate.DataSource = Nothing
        Me.rptSupplementRate.DataView = Nothing
        ClsDmsData2.NoEvents = False
        ClsDmsData2.OperatingSilent = False
        ClsDmsData2.SessionId = ""
        Me.rptSupplementRate.DmsDataControl = ClsDmsData2
        Me.rptSupplementRate.ExpandColor = System.Drawing.Color.Empty
        Me.rptSupplementRate.ExportInProgress = False
        Me.rptSupplementRate.FetchRowStyles = False
        Me.rptSupplementRate.FilterBar = False
        Me.rptSupplementRate.GroupBar = False
        Me.rptSupplementRate.GroupByCaption = Nothing
        Me.rptSupplementRate.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptSupplementRate.Heading = Nothing
        Me.rptSupplementRate.Location = New System.Drawing.Point(-8, 32)
        Me.rptSupplementRate.LookupDataSource = Nothing
        Me.rptSupplementRate.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptSupplementRate.MarqueeStyle = Nothing
        Me.rptSupplementRate.MultiSelect = False
        Me.rptSupplementRate.Name = "rptSupplementRate"
        Me.rptSupplementRate.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSupplementRate.ScrollTrack = False
        Me.rptSupplementRate.ShowSelectedCell = True
        Me.rptSupplementRate.Size = New System.Drawing.Size(206, 217)
        Me.rptSupplementRate.SourceDataView = Nothing
        Me.rptSupplementRate.TabIndex = 33
        Me.rptSupplementRate.ToolTipController = Nothing
        Me.rptSupplementRate.WrapCellPointer = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(-8, 0)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(206, 289)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Days for Supplement"
        '
        'btnDeleteSupplement
        '
        Me.btnDeleteSupplement.DefaultButton = False
        Me.btnDeleteSupplement.DmsDataControl = Nothing
        Me.btnDeleteSupplement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteSupplement.Location = New System.Drawing.Point(838, 605)
        Me.btnDeleteSupplement.Name = "btnDeleteSupplement"
        Me.btnDeleteSupplement.Size = New System.Drawing.Size(53, 23)
        Me.btnDeleteSupplement.TabIndex = 36
        Me.btnDeleteSupplement.Text = "Delete"
        Me.btnDeleteSupplement.UseVisualStyleBackColor = False
        '
        'btnAddSupplement
        '
        Me.btnAddSupplement.DefaultButton = False
        Me.btnAddSupplement.DmsDataControl = Nothing
        Me.btnAddSupplement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddSupplement.Location = New System.Drawing.Point(898, 605)
        Me.btnAddSupplement.Name = "btnAddSupplement"
        Me.btnAddSupplement.Size = New System.Drawing.Size(53, 23)
        Me.btnAddSupplement.TabIndex = 37
        Me.btnAddSupplement.Text = "Add"
        Me.btnAddSupplement.UseVisualStyleBackColor = False
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(16, 576)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(113, 13)
        Me.DmsLabel11.TabIndex = 5
        Me.DmsLabel11.Text = "Default Deposit (global)"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 1
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(247, 576)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "Deposit"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 18
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox13.Vmc = 0
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 2
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(247, 615)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "Deposit"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(44, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 20
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.[Integer]
        Me.DmsTextBox15.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(16, 615)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(111, 13)
        Me.DmsLabel1.TabIndex = 19
        Me.DmsLabel1.Text = "% Payment on Booking"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.Amc = 3
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(247, 660)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.RecordName = "Deposit"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(44, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 22
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.[Integer]
        Me.DmsTextBox16.Vmc = 0
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(16, 660)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(189, 13)
        Me.DmsLabel2.TabIndex = 21
        Me.DmsLabel2.Text = "No of Days before Hire for full payment"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'frmMaintainHireRates
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1103, 730)
        Me.Controls.Add(Me.btnDeleteSupplement)
        Me.Controls.Add(Me.DmsTextBox16)
        Me.Controls.Add(Me.btnAddSupplement)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsTextBox15)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.DmsTextBox13)
        Me.Controls.Add(Me.DmsTextBox8)
        Me.Controls.Add(Me.DmsLabel11)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmMaintainHireRates.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmMaintainHireRates"
        Me.Text = "Hire Rates Maintenance"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel11, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox13, 0)
        Me.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox15, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.btnAddSupplement, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox16, 0)
        Me.Controls.SetChildIndex(Me.btnDeleteSupplement, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents btnLoad As DorleVo.DmsButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnDelete As DorleVo.DmsButton
    Friend WithEvents tblExtras As DorleVo.DmsTable
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents txtCdw As DorleVo.DmsLookup
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents txtGroup As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents txtCdwHour As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents rptRates As DorleVo.DmsReport
    Friend WithEvents btnAddLine As DorleVo.DmsButton
    Friend WithEvents btnDeleteLine As DorleVo.DmsButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAddSupplement As DorleVo.DmsButton
    Friend WithEvents btnDeleteSupplement As DorleVo.DmsButton
    Friend WithEvents rptSupplementRate As DorleVo.DmsReport
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsLabel11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents Label18 As DorleVo.DmsLabel
End Class
