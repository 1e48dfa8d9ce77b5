<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmVhcAddLabour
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVhcAddLabour))
        Dim DmsDataForm1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.BtnSaveVhcLabour = New DorleVo.DmsButton()
        Me.TxtRate = New DorleVo.DmsTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtTime = New DorleVo.DmsTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtDiscount = New DorleVo.DmsTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtNet = New DorleVo.DmsTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtTot = New DorleVo.DmsTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtnVhcCancel = New DorleVo.DmsButton()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.RptVhcLabourTypes = New DorleVo.DmsReport()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.LkpVhcLabourType = New DorleVo.DmsLookup()
        Me.LkpVatRate = New DorleVo.DmsLookup()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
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
        'BtnSaveVhcLabour
        '
        Me.BtnSaveVhcLabour.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnSaveVhcLabour.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnSaveVhcLabour.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveVhcLabour.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnSaveVhcLabour.Appearance.Options.UseBackColor = True
        Me.BtnSaveVhcLabour.Appearance.Options.UseFont = True
        Me.BtnSaveVhcLabour.Appearance.Options.UseForeColor = True
        Me.BtnSaveVhcLabour.DefaultButton = False
        Me.BtnSaveVhcLabour.DmsDataControl = Nothing
        Me.BtnSaveVhcLabour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSaveVhcLabour.Location = New System.Drawing.Point(512, 317)
        Me.BtnSaveVhcLabour.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnSaveVhcLabour.Name = "BtnSaveVhcLabour"
        Me.BtnSaveVhcLabour.Size = New System.Drawing.Size(105, 28)
        Me.BtnSaveVhcLabour.TabIndex = 12
        Me.BtnSaveVhcLabour.Text = "Save"
        Me.BtnSaveVhcLabour.UseVisualStyleBackColor = False
        '
        'TxtRate
        '
        Me.TxtRate.AIPrompt = ""
        Me.TxtRate.Amc = 2
        Me.TxtRate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRate.Appearance.Options.UseFont = True
        Me.TxtRate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtRate.DmsDataControl = Nothing
        Me.TxtRate.HintText = ""
        Me.TxtRate.IsModified = False
        Me.TxtRate.IsSage = False
        Me.TxtRate.Location = New System.Drawing.Point(127, 72)
        Me.TxtRate.MultiLine = False
        Me.TxtRate.MultiLineSeperator = "ü"
        Me.TxtRate.Name = "TxtRate"
        Me.TxtRate.Password = False
        Me.TxtRate.ReadOnly = False
        Me.TxtRate.RecordName = "vhcLabour"
        Me.TxtRate.SelectionStart = 0
        Me.TxtRate.Size = New System.Drawing.Size(152, 24)
        Me.TxtRate.Svmc = 0
        Me.TxtRate.TabIndex = 3
        Me.TxtRate.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TxtRate.Vmc = 0
        Me.TxtRate.WordWrap = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 21)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Rate"
        '
        'TxtTime
        '
        Me.TxtTime.AIPrompt = ""
        Me.TxtTime.Amc = 1
        Me.TxtTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTime.Appearance.Options.UseFont = True
        Me.TxtTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtTime.DmsDataControl = Nothing
        Me.TxtTime.HintText = ""
        Me.TxtTime.IsModified = False
        Me.TxtTime.IsSage = False
        Me.TxtTime.Location = New System.Drawing.Point(127, 42)
        Me.TxtTime.MultiLine = False
        Me.TxtTime.MultiLineSeperator = "ü"
        Me.TxtTime.Name = "TxtTime"
        Me.TxtTime.Password = False
        Me.TxtTime.ReadOnly = False
        Me.TxtTime.RecordName = "vhcLabour"
        Me.TxtTime.SelectionStart = 0
        Me.TxtTime.Size = New System.Drawing.Size(152, 24)
        Me.TxtTime.Svmc = 0
        Me.TxtTime.TabIndex = 2
        Me.TxtTime.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TxtTime.Vmc = 0
        Me.TxtTime.WordWrap = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 22)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Time"
        '
        'TxtDiscount
        '
        Me.TxtDiscount.AIPrompt = ""
        Me.TxtDiscount.Amc = 4
        Me.TxtDiscount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDiscount.Appearance.Options.UseFont = True
        Me.TxtDiscount.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtDiscount.DmsDataControl = Nothing
        Me.TxtDiscount.HintText = ""
        Me.TxtDiscount.IsModified = False
        Me.TxtDiscount.IsSage = False
        Me.TxtDiscount.Location = New System.Drawing.Point(127, 132)
        Me.TxtDiscount.MultiLine = False
        Me.TxtDiscount.MultiLineSeperator = "ü"
        Me.TxtDiscount.Name = "TxtDiscount"
        Me.TxtDiscount.Password = False
        Me.TxtDiscount.ReadOnly = False
        Me.TxtDiscount.RecordName = "vhcLabour"
        Me.TxtDiscount.SelectionStart = 0
        Me.TxtDiscount.Size = New System.Drawing.Size(152, 24)
        Me.TxtDiscount.Svmc = 0
        Me.TxtDiscount.TabIndex = 5
        Me.TxtDiscount.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TxtDiscount.Vmc = 0
        Me.TxtDiscount.WordWrap = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 21)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Discount (%)"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 3
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(127, 102)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "vhcLabour"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(152, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 4
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 22)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Labour Code"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(24, 195)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 21)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Vat (%)"
        '
        'TxtNet
        '
        Me.TxtNet.AIPrompt = ""
        Me.TxtNet.Amc = 5
        Me.TxtNet.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNet.Appearance.Options.UseFont = True
        Me.TxtNet.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtNet.DmsDataControl = Nothing
        Me.TxtNet.Enabled = False
        Me.TxtNet.HintText = ""
        Me.TxtNet.IsModified = False
        Me.TxtNet.IsSage = False
        Me.TxtNet.Location = New System.Drawing.Point(127, 162)
        Me.TxtNet.MultiLine = False
        Me.TxtNet.MultiLineSeperator = "ü"
        Me.TxtNet.Name = "TxtNet"
        Me.TxtNet.Password = False
        Me.TxtNet.ReadOnly = False
        Me.TxtNet.RecordName = "vhcLabour"
        Me.TxtNet.SelectionStart = 0
        Me.TxtNet.Size = New System.Drawing.Size(152, 24)
        Me.TxtNet.Svmc = 0
        Me.TxtNet.TabIndex = 6
        Me.TxtNet.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TxtNet.Vmc = 0
        Me.TxtNet.WordWrap = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(24, 164)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 22)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Total (Exc VAT)"
        '
        'TxtTot
        '
        Me.TxtTot.AIPrompt = ""
        Me.TxtTot.Amc = 7
        Me.TxtTot.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTot.Appearance.Options.UseFont = True
        Me.TxtTot.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtTot.DmsDataControl = Nothing
        Me.TxtTot.Enabled = False
        Me.TxtTot.HintText = ""
        Me.TxtTot.IsModified = False
        Me.TxtTot.IsSage = False
        Me.TxtTot.Location = New System.Drawing.Point(127, 222)
        Me.TxtTot.MultiLine = False
        Me.TxtTot.MultiLineSeperator = "ü"
        Me.TxtTot.Name = "TxtTot"
        Me.TxtTot.Password = False
        Me.TxtTot.ReadOnly = False
        Me.TxtTot.RecordName = "vhcLabour"
        Me.TxtTot.SelectionStart = 0
        Me.TxtTot.Size = New System.Drawing.Size(152, 24)
        Me.TxtTot.Svmc = 0
        Me.TxtTot.TabIndex = 8
        Me.TxtTot.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TxtTot.Vmc = 0
        Me.TxtTot.WordWrap = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(24, 225)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 21)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Total (Inc VAT)"
        '
        'BtnVhcCancel
        '
        Me.BtnVhcCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnVhcCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnVhcCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVhcCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnVhcCancel.Appearance.Options.UseBackColor = True
        Me.BtnVhcCancel.Appearance.Options.UseFont = True
        Me.BtnVhcCancel.Appearance.Options.UseForeColor = True
        Me.BtnVhcCancel.DefaultButton = False
        Me.BtnVhcCancel.DmsDataControl = Nothing
        Me.BtnVhcCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVhcCancel.Location = New System.Drawing.Point(387, 317)
        Me.BtnVhcCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnVhcCancel.Name = "BtnVhcCancel"
        Me.BtnVhcCancel.Size = New System.Drawing.Size(105, 28)
        Me.BtnVhcCancel.TabIndex = 11
        Me.BtnVhcCancel.Text = "Cancel"
        Me.BtnVhcCancel.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.RptVhcLabourTypes)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox30)
        Me.GroupBox3.Controls.Add(Me.LkpVhcLabourType)
        Me.GroupBox3.Location = New System.Drawing.Point(444, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(545, 230)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.Text = "Search Labour"
        '
        'RptVhcLabourTypes
        '
        Me.RptVhcLabourTypes.AllowColumnMove = True
        Me.RptVhcLabourTypes.AllowSort = True
        Me.RptVhcLabourTypes.AllowUpdate = False
        Me.RptVhcLabourTypes.AllowUpdateOnBlur = False
        Me.RptVhcLabourTypes.AlternatingRows = False
        Me.RptVhcLabourTypes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RptVhcLabourTypes.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptVhcLabourTypes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptVhcLabourTypes.Appearance.Options.UseBorderColor = True
        Me.RptVhcLabourTypes.Appearance.Options.UseFont = True
        Me.RptVhcLabourTypes.AutoFilter = True
        Me.RptVhcLabourTypes.CacheResults = False
        Me.RptVhcLabourTypes.CaptionHeight = 0
        Me.RptVhcLabourTypes.CollapseColor = System.Drawing.Color.Empty
        Me.RptVhcLabourTypes.ComboBoxSource = Nothing
        Me.RptVhcLabourTypes.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptVhcLabourTypes.DataMember = ""
        Me.RptVhcLabourTypes.DataSource = Nothing
        Me.RptVhcLabourTypes.DataView = Nothing
        Me.RptVhcLabourTypes.DisableDefaultRightClick = False
        DmsDataForm1.NoEvents = False
        DmsDataForm1.OperatingSilent = False
        DmsDataForm1.SessionId = Nothing
        Me.RptVhcLabourTypes.DmsDataControl = DmsDataForm1
        Me.RptVhcLabourTypes.ExpandColor = System.Drawing.Color.Empty
        Me.RptVhcLabourTypes.ExportInProgress = False
        Me.RptVhcLabourTypes.FetchRowStyles = False
        Me.RptVhcLabourTypes.FilterBar = False
        Me.RptVhcLabourTypes.GroupBar = False
        Me.RptVhcLabourTypes.GroupByCaption = Nothing
        Me.RptVhcLabourTypes.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowColumnTotals
        Me.RptVhcLabourTypes.Heading = Nothing
        Me.RptVhcLabourTypes.Location = New System.Drawing.Point(9, 66)
        Me.RptVhcLabourTypes.LookupDataSource = Nothing
        Me.RptVhcLabourTypes.MainViewStyle = DorleVo.DmsReport.ViewStyles.Standard
        Me.RptVhcLabourTypes.MarqueeStyle = Nothing
        Me.RptVhcLabourTypes.MultiSelect = False
        Me.RptVhcLabourTypes.Name = "RptVhcLabourTypes"
        Me.RptVhcLabourTypes.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptVhcLabourTypes.ScrollTrack = False
        Me.RptVhcLabourTypes.ShowSelectedCell = True
        Me.RptVhcLabourTypes.Size = New System.Drawing.Size(526, 153)
        Me.RptVhcLabourTypes.SourceDataView = Nothing
        Me.RptVhcLabourTypes.TabIndex = 17
        Me.RptVhcLabourTypes.ToolTipController = Nothing
        Me.RptVhcLabourTypes.WrapCellPointer = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(18, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 21)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Type"
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.AIPrompt = ""
        Me.DmsTextBox30.Amc = 196
        Me.DmsTextBox30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox30.Appearance.Options.UseFont = True
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.HintText = ""
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(-790, 578)
        Me.DmsTextBox30.MultiLine = True
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.ReadOnly = False
        Me.DmsTextBox30.RecordName = "JobCard"
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(872, 64)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 3
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox30.Vmc = 0
        Me.DmsTextBox30.WordWrap = False
        '
        'LkpVhcLabourType
        '
        Me.LkpVhcLabourType.AllowCreate = False
        Me.LkpVhcLabourType.Amc = 1
        Me.LkpVhcLabourType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LkpVhcLabourType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkpVhcLabourType.Appearance.Options.UseFont = True
        Me.LkpVhcLabourType.CacheResults = False
        Me.LkpVhcLabourType.DefaultValue = ""
        Me.LkpVhcLabourType.Description = Nothing
        Me.LkpVhcLabourType.DmsDataControl = Nothing
        Me.LkpVhcLabourType.DmsRecordName = "vhcLabourSearch"
        Me.LkpVhcLabourType.IsCompany = False
        Me.LkpVhcLabourType.Location = New System.Drawing.Point(71, 32)
        Me.LkpVhcLabourType.LookupAmc = "1"
        Me.LkpVhcLabourType.LookupData = ""
        Me.LkpVhcLabourType.LookupFileName = ""
        Me.LkpVhcLabourType.LookupItemName = ""
        Me.LkpVhcLabourType.Name = "LkpVhcLabourType"
        Me.LkpVhcLabourType.Size = New System.Drawing.Size(467, 24)
        Me.LkpVhcLabourType.Svmc = 0
        Me.LkpVhcLabourType.TabIndex = 1
        Me.LkpVhcLabourType.Value = Nothing
        Me.LkpVhcLabourType.Vmc = 1
        '
        'LkpVatRate
        '
        Me.LkpVatRate.AllowCreate = False
        Me.LkpVatRate.Amc = 6
        Me.LkpVatRate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkpVatRate.Appearance.Options.UseFont = True
        Me.LkpVatRate.CacheResults = False
        Me.LkpVatRate.DefaultValue = "20"
        Me.LkpVatRate.Description = New String() {"20", "10", "5", "0"}
        Me.LkpVatRate.DmsDataControl = Nothing
        Me.LkpVatRate.DmsRecordName = "vhcLabour"
        Me.LkpVatRate.IsCompany = False
        Me.LkpVatRate.Location = New System.Drawing.Point(127, 193)
        Me.LkpVatRate.LookupAmc = "1"
        Me.LkpVatRate.LookupData = ""
        Me.LkpVatRate.LookupFileName = ""
        Me.LkpVatRate.LookupItemName = ""
        Me.LkpVatRate.Name = "LkpVatRate"
        Me.LkpVatRate.Size = New System.Drawing.Size(152, 23)
        Me.LkpVatRate.Svmc = 0
        Me.LkpVatRate.TabIndex = 7
        Me.LkpVatRate.Value = New String() {"20", "10", "5", "0"}
        Me.LkpVatRate.Vmc = 1
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 10
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(127, 12)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "vhcLabour"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(296, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 32
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(24, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 21)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Description"
        '
        'FrmVhcAddLabour
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1001, 371)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LkpVatRate)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.BtnVhcCancel)
        Me.Controls.Add(Me.TxtTot)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtNet)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtDiscount)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BtnSaveVhcLabour)
        Me.Controls.Add(Me.TxtRate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtTime)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FrmVhcAddLabour.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("FrmVhcAddLabour.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "FrmVhcAddLabour"
        Me.Text = "Add Vhc Labour [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.TxtTime, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.TxtRate, 0)
        Me.Controls.SetChildIndex(Me.BtnSaveVhcLabour, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.TxtDiscount, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.TxtNet, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.TxtTot, 0)
        Me.Controls.SetChildIndex(Me.BtnVhcCancel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.LkpVatRate, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnSaveVhcLabour As DorleVo.DmsButton
    Friend WithEvents TxtRate As DorleVo.DmsTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtTime As DorleVo.DmsTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtDiscount As DorleVo.DmsTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtNet As DorleVo.DmsTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtTot As DorleVo.DmsTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BtnVhcCancel As DorleVo.DmsButton
    Friend WithEvents GroupBox3 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox30 As DorleVo.DmsTextBox
    Friend WithEvents LkpVhcLabourType As DorleVo.DmsLookup
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RptVhcLabourTypes As DorleVo.DmsReport
    Friend WithEvents LkpVatRate As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As Label
End Class
