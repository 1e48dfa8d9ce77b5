Partial Class frmWorkstationSetup
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkstationSetup))
        Dim ClsSolrifenData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.SolrifenTextBox7 = New DorleVo.DmsTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnUpdateReceiptPrinter = New DorleVo.DmsButton()
        Me.SolrifenLookup1 = New DorleVo.DmsLookup()
        Me.btnUpdateBarCodePrinter = New DorleVo.DmsButton()
        Me.SolrifenTextBox6 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.btnUpdateLanscapeReportPrinter = New DorleVo.DmsButton()
        Me.btnUpdatePortraitReportPrinter = New DorleVo.DmsButton()
        Me.btnUpdateJobCardPrinter = New DorleVo.DmsButton()
        Me.SolrifenTextBox4 = New DorleVo.DmsTextBox()
        Me.SolrifenTextBox2 = New DorleVo.DmsTextBox()
        Me.SolrifenTextBox1 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.btnUpdateInvoicePrinter = New DorleVo.DmsButton()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.SolrifenTextBox5 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.picNo = New System.Windows.Forms.PictureBox()
        Me.picYes = New System.Windows.Forms.PictureBox()
        Me.solrifenBtnAddinUpd = New DorleVo.DmsButton()
        Me.lblAddin = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.lblExcelVersion = New DorleVo.DmsLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SolrifenButton1 = New DorleVo.DmsButton()
        Me.SolrifenLookup2 = New DorleVo.DmsLookup()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.lblMachineName = New DorleVo.DmsLabel()
        Me.SolrifenTextBox8 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.ofdFindAppref = New System.Windows.Forms.OpenFileDialog()
        Me.rptSelectTpi = New DorleVo.DmsReport()
        Me.btnChangePSTpi = New DorleVo.DmsButton()
        Me.SolrifenTextBox9 = New DorleVo.DmsTextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.grpPrinters = New DorleVo.DmsGroupControl()
        Me.grpUpdates = New DorleVo.DmsGroupControl()
        Me.grpScannerUtility = New DorleVo.DmsGroupControl()
        Me.grpCreditCard = New DorleVo.DmsGroupControl()
        Me.Payment = New DorleVo.NavTabControl()
        Me.tbpPs = New DevExpress.XtraTab.XtraTabPage()
        Me.btnPSSelectDirectory = New DorleVo.DmsButton()
        Me.SolrifenTextBox10 = New DorleVo.DmsTextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.btnClearPSTpi = New DorleVo.DmsButton()
        Me.Adyen = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAdyenClear = New DorleVo.DmsButton()
        Me.TerminalList = New System.Windows.Forms.ComboBox()
        Me.PickMachine = New DevExpress.XtraEditors.LabelControl()
        Me.grpMSOAI = New DorleVo.DmsGroupControl()
        CType(Me.picNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpPrinters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPrinters.SuspendLayout()
        CType(Me.grpUpdates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUpdates.SuspendLayout()
        CType(Me.grpScannerUtility, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpScannerUtility.SuspendLayout()
        CType(Me.grpCreditCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCreditCard.SuspendLayout()
        CType(Me.Payment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Payment.SuspendLayout()
        Me.tbpPs.SuspendLayout()
        Me.Adyen.SuspendLayout()
        CType(Me.grpMSOAI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMSOAI.SuspendLayout()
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
        'SolrifenTextBox7
        '
        Me.SolrifenTextBox7.AIPrompt = ""
        Me.SolrifenTextBox7.Amc = 8
        Me.SolrifenTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox7.Appearance.Options.UseFont = True
        Me.SolrifenTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SolrifenTextBox7.DmsDataControl = Nothing
        Me.SolrifenTextBox7.Enabled = False
        Me.SolrifenTextBox7.HintText = ""
        Me.SolrifenTextBox7.IsModified = False
        Me.SolrifenTextBox7.IsSage = False
        Me.SolrifenTextBox7.Location = New System.Drawing.Point(168, 185)
        Me.SolrifenTextBox7.MultiLine = False
        Me.SolrifenTextBox7.MultiLineSeperator = "ü"
        Me.SolrifenTextBox7.Name = "SolrifenTextBox7"
        Me.SolrifenTextBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.SolrifenTextBox7.Password = False
        Me.SolrifenTextBox7.ReadOnly = False
        Me.SolrifenTextBox7.RecordName = "Printers"
        Me.SolrifenTextBox7.SelectionStart = 0
        Me.SolrifenTextBox7.Size = New System.Drawing.Size(220, 24)
        Me.SolrifenTextBox7.Svmc = 0
        Me.SolrifenTextBox7.TabIndex = 20
        Me.SolrifenTextBox7.Type = DorleVo.DmsTextBox.DataType.Text
        Me.SolrifenTextBox7.Vmc = 0
        Me.SolrifenTextBox7.WordWrap = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 182)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 23)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Receipt Printer"
        '
        'btnUpdateReceiptPrinter
        '
        Me.btnUpdateReceiptPrinter.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateReceiptPrinter.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateReceiptPrinter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateReceiptPrinter.Appearance.Options.UseBackColor = True
        Me.btnUpdateReceiptPrinter.Appearance.Options.UseFont = True
        Me.btnUpdateReceiptPrinter.Appearance.Options.UseForeColor = True
        Me.btnUpdateReceiptPrinter.DefaultButton = False
        Me.btnUpdateReceiptPrinter.DmsDataControl = Nothing
        Me.btnUpdateReceiptPrinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateReceiptPrinter.Location = New System.Drawing.Point(397, 183)
        Me.btnUpdateReceiptPrinter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdateReceiptPrinter.Name = "btnUpdateReceiptPrinter"
        Me.btnUpdateReceiptPrinter.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdateReceiptPrinter.TabIndex = 19
        Me.btnUpdateReceiptPrinter.Text = "Update"
        Me.btnUpdateReceiptPrinter.UseVisualStyleBackColor = False
        '
        'SolrifenLookup1
        '
        Me.SolrifenLookup1.AllowCreate = False
        Me.SolrifenLookup1.Amc = 7
        Me.SolrifenLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenLookup1.Appearance.Options.UseFont = True
        Me.SolrifenLookup1.CacheResults = False
        Me.SolrifenLookup1.DefaultValue = Nothing
        Me.SolrifenLookup1.Description = New String() {"Samsung SRP700", "Samsung SRP770", "Zebra TLP 2844", "Samsung SRP770 45mmx35mm labels"}
        Me.SolrifenLookup1.DmsDataControl = Nothing
        Me.SolrifenLookup1.DmsRecordName = "Printers"
        Me.SolrifenLookup1.IsCompany = False
        Me.SolrifenLookup1.Location = New System.Drawing.Point(276, 153)
        Me.SolrifenLookup1.LookupAmc = "0"
        Me.SolrifenLookup1.LookupData = ""
        Me.SolrifenLookup1.LookupFileName = "PROFILE.TABLES"
        Me.SolrifenLookup1.LookupItemName = Nothing
        Me.SolrifenLookup1.Name = "SolrifenLookup1"
        Me.SolrifenLookup1.Size = New System.Drawing.Size(112, 24)
        Me.SolrifenLookup1.Svmc = 0
        Me.SolrifenLookup1.TabIndex = 10
        Me.SolrifenLookup1.Value = New String() {"SRP700", "SRP770", "TLP2844", "SRP770/2"}
        Me.SolrifenLookup1.Vmc = 0
        '
        'btnUpdateBarCodePrinter
        '
        Me.btnUpdateBarCodePrinter.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateBarCodePrinter.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateBarCodePrinter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateBarCodePrinter.Appearance.Options.UseBackColor = True
        Me.btnUpdateBarCodePrinter.Appearance.Options.UseFont = True
        Me.btnUpdateBarCodePrinter.Appearance.Options.UseForeColor = True
        Me.btnUpdateBarCodePrinter.DefaultButton = False
        Me.btnUpdateBarCodePrinter.DmsDataControl = Nothing
        Me.btnUpdateBarCodePrinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateBarCodePrinter.Location = New System.Drawing.Point(397, 154)
        Me.btnUpdateBarCodePrinter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdateBarCodePrinter.Name = "btnUpdateBarCodePrinter"
        Me.btnUpdateBarCodePrinter.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdateBarCodePrinter.TabIndex = 11
        Me.btnUpdateBarCodePrinter.Text = "Update"
        Me.btnUpdateBarCodePrinter.UseVisualStyleBackColor = False
        '
        'SolrifenTextBox6
        '
        Me.SolrifenTextBox6.AIPrompt = ""
        Me.SolrifenTextBox6.Amc = 6
        Me.SolrifenTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox6.Appearance.Options.UseFont = True
        Me.SolrifenTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SolrifenTextBox6.DmsDataControl = Nothing
        Me.SolrifenTextBox6.Enabled = False
        Me.SolrifenTextBox6.HintText = ""
        Me.SolrifenTextBox6.IsModified = False
        Me.SolrifenTextBox6.IsSage = False
        Me.SolrifenTextBox6.Location = New System.Drawing.Point(168, 155)
        Me.SolrifenTextBox6.MultiLine = False
        Me.SolrifenTextBox6.MultiLineSeperator = "ü"
        Me.SolrifenTextBox6.Name = "SolrifenTextBox6"
        Me.SolrifenTextBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.SolrifenTextBox6.Password = False
        Me.SolrifenTextBox6.ReadOnly = False
        Me.SolrifenTextBox6.RecordName = "Printers"
        Me.SolrifenTextBox6.SelectionStart = 0
        Me.SolrifenTextBox6.Size = New System.Drawing.Size(97, 24)
        Me.SolrifenTextBox6.Svmc = 0
        Me.SolrifenTextBox6.TabIndex = 9
        Me.SolrifenTextBox6.Type = DorleVo.DmsTextBox.DataType.Text
        Me.SolrifenTextBox6.Vmc = 0
        Me.SolrifenTextBox6.WordWrap = False
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(15, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Bar Code Printer (if present)"
        Me.Label7.TextAlign = Nothing
        '
        'btnUpdateLanscapeReportPrinter
        '
        Me.btnUpdateLanscapeReportPrinter.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateLanscapeReportPrinter.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateLanscapeReportPrinter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateLanscapeReportPrinter.Appearance.Options.UseBackColor = True
        Me.btnUpdateLanscapeReportPrinter.Appearance.Options.UseFont = True
        Me.btnUpdateLanscapeReportPrinter.Appearance.Options.UseForeColor = True
        Me.btnUpdateLanscapeReportPrinter.DefaultButton = False
        Me.btnUpdateLanscapeReportPrinter.DmsDataControl = Nothing
        Me.btnUpdateLanscapeReportPrinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateLanscapeReportPrinter.Location = New System.Drawing.Point(397, 121)
        Me.btnUpdateLanscapeReportPrinter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdateLanscapeReportPrinter.Name = "btnUpdateLanscapeReportPrinter"
        Me.btnUpdateLanscapeReportPrinter.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdateLanscapeReportPrinter.TabIndex = 8
        Me.btnUpdateLanscapeReportPrinter.Text = "Update"
        Me.btnUpdateLanscapeReportPrinter.UseVisualStyleBackColor = False
        '
        'btnUpdatePortraitReportPrinter
        '
        Me.btnUpdatePortraitReportPrinter.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdatePortraitReportPrinter.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdatePortraitReportPrinter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdatePortraitReportPrinter.Appearance.Options.UseBackColor = True
        Me.btnUpdatePortraitReportPrinter.Appearance.Options.UseFont = True
        Me.btnUpdatePortraitReportPrinter.Appearance.Options.UseForeColor = True
        Me.btnUpdatePortraitReportPrinter.DefaultButton = False
        Me.btnUpdatePortraitReportPrinter.DmsDataControl = Nothing
        Me.btnUpdatePortraitReportPrinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdatePortraitReportPrinter.Location = New System.Drawing.Point(397, 89)
        Me.btnUpdatePortraitReportPrinter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdatePortraitReportPrinter.Name = "btnUpdatePortraitReportPrinter"
        Me.btnUpdatePortraitReportPrinter.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdatePortraitReportPrinter.TabIndex = 6
        Me.btnUpdatePortraitReportPrinter.Text = "Update"
        Me.btnUpdatePortraitReportPrinter.UseVisualStyleBackColor = False
        '
        'btnUpdateJobCardPrinter
        '
        Me.btnUpdateJobCardPrinter.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateJobCardPrinter.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateJobCardPrinter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateJobCardPrinter.Appearance.Options.UseBackColor = True
        Me.btnUpdateJobCardPrinter.Appearance.Options.UseFont = True
        Me.btnUpdateJobCardPrinter.Appearance.Options.UseForeColor = True
        Me.btnUpdateJobCardPrinter.DefaultButton = False
        Me.btnUpdateJobCardPrinter.DmsDataControl = Nothing
        Me.btnUpdateJobCardPrinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateJobCardPrinter.Location = New System.Drawing.Point(397, 57)
        Me.btnUpdateJobCardPrinter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdateJobCardPrinter.Name = "btnUpdateJobCardPrinter"
        Me.btnUpdateJobCardPrinter.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdateJobCardPrinter.TabIndex = 4
        Me.btnUpdateJobCardPrinter.Text = "Update"
        Me.btnUpdateJobCardPrinter.UseVisualStyleBackColor = False
        '
        'SolrifenTextBox4
        '
        Me.SolrifenTextBox4.AIPrompt = ""
        Me.SolrifenTextBox4.Amc = 4
        Me.SolrifenTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox4.Appearance.Options.UseFont = True
        Me.SolrifenTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SolrifenTextBox4.DmsDataControl = Nothing
        Me.SolrifenTextBox4.Enabled = False
        Me.SolrifenTextBox4.HintText = ""
        Me.SolrifenTextBox4.IsModified = False
        Me.SolrifenTextBox4.IsSage = False
        Me.SolrifenTextBox4.Location = New System.Drawing.Point(168, 123)
        Me.SolrifenTextBox4.MultiLine = False
        Me.SolrifenTextBox4.MultiLineSeperator = "ü"
        Me.SolrifenTextBox4.Name = "SolrifenTextBox4"
        Me.SolrifenTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.SolrifenTextBox4.Password = False
        Me.SolrifenTextBox4.ReadOnly = False
        Me.SolrifenTextBox4.RecordName = "Printers"
        Me.SolrifenTextBox4.SelectionStart = 0
        Me.SolrifenTextBox4.Size = New System.Drawing.Size(220, 24)
        Me.SolrifenTextBox4.Svmc = 0
        Me.SolrifenTextBox4.TabIndex = 7
        Me.SolrifenTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.SolrifenTextBox4.Vmc = 0
        Me.SolrifenTextBox4.WordWrap = False
        '
        'SolrifenTextBox2
        '
        Me.SolrifenTextBox2.AIPrompt = ""
        Me.SolrifenTextBox2.Amc = 2
        Me.SolrifenTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox2.Appearance.Options.UseFont = True
        Me.SolrifenTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SolrifenTextBox2.DmsDataControl = Nothing
        Me.SolrifenTextBox2.Enabled = False
        Me.SolrifenTextBox2.HintText = ""
        Me.SolrifenTextBox2.IsModified = False
        Me.SolrifenTextBox2.IsSage = False
        Me.SolrifenTextBox2.Location = New System.Drawing.Point(168, 59)
        Me.SolrifenTextBox2.MultiLine = False
        Me.SolrifenTextBox2.MultiLineSeperator = "ü"
        Me.SolrifenTextBox2.Name = "SolrifenTextBox2"
        Me.SolrifenTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.SolrifenTextBox2.Password = False
        Me.SolrifenTextBox2.ReadOnly = False
        Me.SolrifenTextBox2.RecordName = "Printers"
        Me.SolrifenTextBox2.SelectionStart = 0
        Me.SolrifenTextBox2.Size = New System.Drawing.Size(220, 24)
        Me.SolrifenTextBox2.Svmc = 0
        Me.SolrifenTextBox2.TabIndex = 3
        Me.SolrifenTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.SolrifenTextBox2.Vmc = 0
        Me.SolrifenTextBox2.WordWrap = False
        '
        'SolrifenTextBox1
        '
        Me.SolrifenTextBox1.AIPrompt = ""
        Me.SolrifenTextBox1.Amc = 1
        Me.SolrifenTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox1.Appearance.Options.UseFont = True
        Me.SolrifenTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SolrifenTextBox1.DmsDataControl = Nothing
        Me.SolrifenTextBox1.Enabled = False
        Me.SolrifenTextBox1.HintText = ""
        Me.SolrifenTextBox1.IsModified = False
        Me.SolrifenTextBox1.IsSage = False
        Me.SolrifenTextBox1.Location = New System.Drawing.Point(168, 27)
        Me.SolrifenTextBox1.MultiLine = False
        Me.SolrifenTextBox1.MultiLineSeperator = "ü"
        Me.SolrifenTextBox1.Name = "SolrifenTextBox1"
        Me.SolrifenTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.SolrifenTextBox1.Password = False
        Me.SolrifenTextBox1.ReadOnly = False
        Me.SolrifenTextBox1.RecordName = "Printers"
        Me.SolrifenTextBox1.SelectionStart = 0
        Me.SolrifenTextBox1.Size = New System.Drawing.Size(220, 24)
        Me.SolrifenTextBox1.Svmc = 0
        Me.SolrifenTextBox1.TabIndex = 1
        Me.SolrifenTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.SolrifenTextBox1.Vmc = 0
        Me.SolrifenTextBox1.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(15, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Landscape Report Printer"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(15, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Portrait Report Printer"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(15, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Job Card Printer"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(15, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Invoice Printer"
        Me.Label1.TextAlign = Nothing
        '
        'btnUpdateInvoicePrinter
        '
        Me.btnUpdateInvoicePrinter.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateInvoicePrinter.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateInvoicePrinter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateInvoicePrinter.Appearance.Options.UseBackColor = True
        Me.btnUpdateInvoicePrinter.Appearance.Options.UseFont = True
        Me.btnUpdateInvoicePrinter.Appearance.Options.UseForeColor = True
        Me.btnUpdateInvoicePrinter.DefaultButton = False
        Me.btnUpdateInvoicePrinter.DmsDataControl = Nothing
        Me.btnUpdateInvoicePrinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateInvoicePrinter.Location = New System.Drawing.Point(397, 25)
        Me.btnUpdateInvoicePrinter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdateInvoicePrinter.Name = "btnUpdateInvoicePrinter"
        Me.btnUpdateInvoicePrinter.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdateInvoicePrinter.TabIndex = 2
        Me.btnUpdateInvoicePrinter.Text = "Update"
        Me.btnUpdateInvoicePrinter.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseBorderColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnSave.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSave.AppearanceHovered.Options.UseBackColor = True
        Me.btnSave.AppearanceHovered.Options.UseForeColor = True
        Me.btnSave.DefaultButton = True
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(850, 572)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 17
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(942, 573)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(15, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 26)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "PC Name/Address for updates "
        Me.Label5.TextAlign = Nothing
        '
        'SolrifenTextBox5
        '
        Me.SolrifenTextBox5.AIPrompt = ""
        Me.SolrifenTextBox5.Amc = 5
        Me.SolrifenTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox5.Appearance.Options.UseFont = True
        Me.SolrifenTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SolrifenTextBox5.DmsDataControl = Nothing
        Me.SolrifenTextBox5.HintText = ""
        Me.SolrifenTextBox5.IsModified = False
        Me.SolrifenTextBox5.IsSage = False
        Me.SolrifenTextBox5.Location = New System.Drawing.Point(143, 32)
        Me.SolrifenTextBox5.MultiLine = False
        Me.SolrifenTextBox5.MultiLineSeperator = "ü"
        Me.SolrifenTextBox5.Name = "SolrifenTextBox5"
        Me.SolrifenTextBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.SolrifenTextBox5.Password = False
        Me.SolrifenTextBox5.ReadOnly = False
        Me.SolrifenTextBox5.RecordName = "Printers"
        Me.SolrifenTextBox5.SelectionStart = 0
        Me.SolrifenTextBox5.Size = New System.Drawing.Size(184, 24)
        Me.SolrifenTextBox5.Svmc = 0
        Me.SolrifenTextBox5.TabIndex = 12
        Me.SolrifenTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.SolrifenTextBox5.Vmc = 0
        Me.SolrifenTextBox5.WordWrap = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(12, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(288, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "(Note: this will normally be left blank unless advised by SOLRIFEN "
        Me.Label6.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Label8.Appearance.Options.UseForeColor = True
        Me.Label8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(15, 219)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(457, 39)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Whilst most printers do work with Navigator, SOLRIFEN does NOT guarantee that any specific printer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will work with Navigator. For a list of recommended printers, please contact the SOLRIFEN Navigator Helpdesk"
        Me.Label8.TextAlign = Nothing
        '
        'picNo
        '
        Me.picNo.Image = CType(resources.GetObject("picNo.Image"), System.Drawing.Image)
        Me.picNo.Location = New System.Drawing.Point(96, 23)
        Me.picNo.Name = "picNo"
        Me.picNo.Size = New System.Drawing.Size(49, 52)
        Me.picNo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picNo.TabIndex = 7
        Me.picNo.TabStop = False
        '
        'picYes
        '
        Me.picYes.Image = CType(resources.GetObject("picYes.Image"), System.Drawing.Image)
        Me.picYes.Location = New System.Drawing.Point(101, 23)
        Me.picYes.Name = "picYes"
        Me.picYes.Size = New System.Drawing.Size(44, 52)
        Me.picYes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picYes.TabIndex = 6
        Me.picYes.TabStop = False
        Me.picYes.Visible = False
        '
        'solrifenBtnAddinUpd
        '
        Me.solrifenBtnAddinUpd.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.solrifenBtnAddinUpd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.solrifenBtnAddinUpd.Appearance.ForeColor = System.Drawing.Color.Black
        Me.solrifenBtnAddinUpd.Appearance.Options.UseBackColor = True
        Me.solrifenBtnAddinUpd.Appearance.Options.UseFont = True
        Me.solrifenBtnAddinUpd.Appearance.Options.UseForeColor = True
        Me.solrifenBtnAddinUpd.DefaultButton = False
        Me.solrifenBtnAddinUpd.DmsDataControl = Nothing
        Me.solrifenBtnAddinUpd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.solrifenBtnAddinUpd.Location = New System.Drawing.Point(326, 45)
        Me.solrifenBtnAddinUpd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.solrifenBtnAddinUpd.Name = "solrifenBtnAddinUpd"
        Me.solrifenBtnAddinUpd.Size = New System.Drawing.Size(77, 24)
        Me.solrifenBtnAddinUpd.TabIndex = 13
        Me.solrifenBtnAddinUpd.Text = "Install"
        Me.solrifenBtnAddinUpd.UseVisualStyleBackColor = False
        '
        'lblAddin
        '
        Me.lblAddin.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddin.Appearance.Options.UseFont = True
        Me.lblAddin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAddin.ImageAlign = Nothing
        Me.lblAddin.Location = New System.Drawing.Point(374, 26)
        Me.lblAddin.Name = "lblAddin"
        Me.lblAddin.Size = New System.Drawing.Size(72, 13)
        Me.lblAddin.TabIndex = 4
        Me.lblAddin.Text = "Not Installed"
        Me.lblAddin.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(238, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Navigator Add-in Version:"
        Me.Label10.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(13, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Excel Version:"
        Me.Label9.TextAlign = Nothing
        '
        'lblExcelVersion
        '
        Me.lblExcelVersion.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExcelVersion.Appearance.Options.UseFont = True
        Me.lblExcelVersion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblExcelVersion.ImageAlign = Nothing
        Me.lblExcelVersion.Location = New System.Drawing.Point(151, 32)
        Me.lblExcelVersion.Name = "lblExcelVersion"
        Me.lblExcelVersion.Size = New System.Drawing.Size(72, 13)
        Me.lblExcelVersion.TabIndex = 1
        Me.lblExcelVersion.Text = "Not Installed"
        Me.lblExcelVersion.TextAlign = Nothing
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(264, 88)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'SolrifenButton1
        '
        Me.SolrifenButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SolrifenButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SolrifenButton1.Appearance.Options.UseBackColor = True
        Me.SolrifenButton1.Appearance.Options.UseFont = True
        Me.SolrifenButton1.Appearance.Options.UseForeColor = True
        Me.SolrifenButton1.DefaultButton = False
        Me.SolrifenButton1.DmsDataControl = Nothing
        Me.SolrifenButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SolrifenButton1.Location = New System.Drawing.Point(344, 86)
        Me.SolrifenButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.SolrifenButton1.Name = "SolrifenButton1"
        Me.SolrifenButton1.Size = New System.Drawing.Size(128, 24)
        Me.SolrifenButton1.TabIndex = 16
        Me.SolrifenButton1.Text = "Find Appref"
        Me.SolrifenButton1.UseVisualStyleBackColor = False
        '
        'SolrifenLookup2
        '
        Me.SolrifenLookup2.AllowCreate = False
        Me.SolrifenLookup2.Amc = 3
        Me.SolrifenLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenLookup2.Appearance.Options.UseFont = True
        Me.SolrifenLookup2.CacheResults = False
        Me.SolrifenLookup2.DefaultValue = Nothing
        Me.SolrifenLookup2.Description = New String() {"32 Bit", "64 Bit"}
        Me.SolrifenLookup2.DmsDataControl = Nothing
        Me.SolrifenLookup2.DmsRecordName = "scan"
        Me.SolrifenLookup2.IsCompany = False
        Me.SolrifenLookup2.Location = New System.Drawing.Point(143, 86)
        Me.SolrifenLookup2.LookupAmc = "0"
        Me.SolrifenLookup2.LookupData = ""
        Me.SolrifenLookup2.LookupFileName = "PROFILE.TABLES"
        Me.SolrifenLookup2.LookupItemName = Nothing
        Me.SolrifenLookup2.Name = "SolrifenLookup2"
        Me.SolrifenLookup2.Size = New System.Drawing.Size(168, 24)
        Me.SolrifenLookup2.Svmc = 0
        Me.SolrifenLookup2.TabIndex = 15
        Me.SolrifenLookup2.Value = New String() {"x86", "x64"}
        Me.SolrifenLookup2.Vmc = 0
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(15, 89)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(109, 13)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Processor Architecture"
        Me.Label14.TextAlign = Nothing
        '
        'lblMachineName
        '
        Me.lblMachineName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachineName.Appearance.Options.UseFont = True
        Me.lblMachineName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMachineName.ImageAlign = Nothing
        Me.lblMachineName.Location = New System.Drawing.Point(143, 32)
        Me.lblMachineName.Name = "lblMachineName"
        Me.lblMachineName.Size = New System.Drawing.Size(84, 13)
        Me.lblMachineName.TabIndex = 4
        Me.lblMachineName.Text = "Machine Name"
        Me.lblMachineName.TextAlign = Nothing
        '
        'SolrifenTextBox8
        '
        Me.SolrifenTextBox8.AIPrompt = ""
        Me.SolrifenTextBox8.Amc = 2
        Me.SolrifenTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox8.Appearance.Options.UseFont = True
        Me.SolrifenTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SolrifenTextBox8.DmsDataControl = Nothing
        Me.SolrifenTextBox8.HintText = ""
        Me.SolrifenTextBox8.IsModified = False
        Me.SolrifenTextBox8.IsSage = False
        Me.SolrifenTextBox8.Location = New System.Drawing.Point(143, 58)
        Me.SolrifenTextBox8.MultiLine = False
        Me.SolrifenTextBox8.MultiLineSeperator = "ü"
        Me.SolrifenTextBox8.Name = "SolrifenTextBox8"
        Me.SolrifenTextBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.SolrifenTextBox8.Password = False
        Me.SolrifenTextBox8.ReadOnly = False
        Me.SolrifenTextBox8.RecordName = "scan"
        Me.SolrifenTextBox8.SelectionStart = 0
        Me.SolrifenTextBox8.Size = New System.Drawing.Size(329, 24)
        Me.SolrifenTextBox8.Svmc = 0
        Me.SolrifenTextBox8.TabIndex = 14
        Me.SolrifenTextBox8.Type = DorleVo.DmsTextBox.DataType.Text
        Me.SolrifenTextBox8.Vmc = 0
        Me.SolrifenTextBox8.WordWrap = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(15, 61)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Licence Access Key"
        Me.Label12.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(15, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Machine Name"
        Me.Label11.TextAlign = Nothing
        '
        'ofdFindAppref
        '
        Me.ofdFindAppref.DefaultExt = "appref-ms"
        Me.ofdFindAppref.Filter = "App Link|*.appref-ms"
        Me.ofdFindAppref.InitialDirectory = "c:\"
        Me.ofdFindAppref.Title = "Locate Appref File"
        '
        'rptSelectTpi
        '
        Me.rptSelectTpi.AllowColumnMove = True
        Me.rptSelectTpi.AllowSort = True
        Me.rptSelectTpi.AllowUpdate = False
        Me.rptSelectTpi.AllowUpdateOnBlur = False
        Me.rptSelectTpi.AlternatingRows = False
        Me.rptSelectTpi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptSelectTpi.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptSelectTpi.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSelectTpi.Appearance.Options.UseBorderColor = True
        Me.rptSelectTpi.Appearance.Options.UseFont = True
        Me.rptSelectTpi.AutoFilter = True
        Me.rptSelectTpi.CacheResults = False
        Me.rptSelectTpi.CaptionHeight = 0
        Me.rptSelectTpi.CollapseColor = System.Drawing.Color.Empty
        Me.rptSelectTpi.ComboBoxSource = Nothing
        Me.rptSelectTpi.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSelectTpi.DataMember = ""
        Me.rptSelectTpi.DataSource = Nothing
        Me.rptSelectTpi.DataView = Nothing
        Me.rptSelectTpi.DisableDefaultRightClick = False
        ClsSolrifenData1.NoEvents = False
        ClsSolrifenData1.OperatingSilent = False
        ClsSolrifenData1.SessionId = ""
        Me.rptSelectTpi.DmsDataControl = ClsSolrifenData1
        Me.rptSelectTpi.ExpandColor = System.Drawing.Color.Empty
        Me.rptSelectTpi.ExportInProgress = False
        Me.rptSelectTpi.FetchRowStyles = False
        Me.rptSelectTpi.FilterBar = False
        Me.rptSelectTpi.GroupBar = False
        Me.rptSelectTpi.GroupByCaption = Nothing
        Me.rptSelectTpi.GroupSummary = DorleVo.DmsReport.GroupFooterMode.VisibleIfExpanded
        Me.rptSelectTpi.Heading = Nothing
        Me.rptSelectTpi.Location = New System.Drawing.Point(9, 46)
        Me.rptSelectTpi.LookupDataSource = Nothing
        Me.rptSelectTpi.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptSelectTpi.MarqueeStyle = Nothing
        Me.rptSelectTpi.MultiSelect = False
        Me.rptSelectTpi.Name = "rptSelectTpi"
        Me.rptSelectTpi.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSelectTpi.ScrollTrack = False
        Me.rptSelectTpi.ShowSelectedCell = True
        Me.rptSelectTpi.Size = New System.Drawing.Size(972, 139)
        Me.rptSelectTpi.SourceDataView = Nothing
        Me.rptSelectTpi.TabIndex = 20
        Me.rptSelectTpi.ToolTipController = Nothing
        Me.rptSelectTpi.Visible = False
        Me.rptSelectTpi.WrapCellPointer = False
        '
        'btnChangePSTpi
        '
        Me.btnChangePSTpi.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnChangePSTpi.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangePSTpi.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnChangePSTpi.Appearance.Options.UseBackColor = True
        Me.btnChangePSTpi.Appearance.Options.UseFont = True
        Me.btnChangePSTpi.Appearance.Options.UseForeColor = True
        Me.btnChangePSTpi.DefaultButton = False
        Me.btnChangePSTpi.DmsDataControl = Nothing
        Me.btnChangePSTpi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangePSTpi.Location = New System.Drawing.Point(257, 13)
        Me.btnChangePSTpi.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnChangePSTpi.Name = "btnChangePSTpi"
        Me.btnChangePSTpi.Size = New System.Drawing.Size(75, 23)
        Me.btnChangePSTpi.TabIndex = 18
        Me.btnChangePSTpi.Text = "Change"
        Me.btnChangePSTpi.UseVisualStyleBackColor = False
        '
        'SolrifenTextBox9
        '
        Me.SolrifenTextBox9.AIPrompt = ""
        Me.SolrifenTextBox9.Amc = 1
        Me.SolrifenTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox9.Appearance.Options.UseFont = True
        Me.SolrifenTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SolrifenTextBox9.DmsDataControl = Nothing
        Me.SolrifenTextBox9.Enabled = False
        Me.SolrifenTextBox9.HintText = ""
        Me.SolrifenTextBox9.IsModified = False
        Me.SolrifenTextBox9.IsSage = False
        Me.SolrifenTextBox9.Location = New System.Drawing.Point(68, 13)
        Me.SolrifenTextBox9.MultiLine = False
        Me.SolrifenTextBox9.MultiLineSeperator = "ü"
        Me.SolrifenTextBox9.Name = "SolrifenTextBox9"
        Me.SolrifenTextBox9.Padding = New System.Windows.Forms.Padding(1)
        Me.SolrifenTextBox9.Password = False
        Me.SolrifenTextBox9.ReadOnly = False
        Me.SolrifenTextBox9.RecordName = "paymentSenseSettings"
        Me.SolrifenTextBox9.SelectionStart = 0
        Me.SolrifenTextBox9.Size = New System.Drawing.Size(183, 24)
        Me.SolrifenTextBox9.Svmc = 0
        Me.SolrifenTextBox9.TabIndex = 1
        Me.SolrifenTextBox9.Type = DorleVo.DmsTextBox.DataType.Text
        Me.SolrifenTextBox9.Vmc = 0
        Me.SolrifenTextBox9.WordWrap = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(29, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(14, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Tpi"
        '
        'grpPrinters
        '
        Me.grpPrinters.Appearance.BackColor = System.Drawing.Color.FromArgb(244, 247, 252)
        Me.grpPrinters.Appearance.Options.UseBackColor = True
        Me.grpPrinters.Controls.Add(Me.SolrifenTextBox7)
        Me.grpPrinters.Controls.Add(Me.Label1)
        Me.grpPrinters.Controls.Add(Me.Label13)
        Me.grpPrinters.Controls.Add(Me.Label8)
        Me.grpPrinters.Controls.Add(Me.SolrifenTextBox4)
        Me.grpPrinters.Controls.Add(Me.btnUpdateReceiptPrinter)
        Me.grpPrinters.Controls.Add(Me.btnUpdateJobCardPrinter)
        Me.grpPrinters.Controls.Add(Me.SolrifenTextBox2)
        Me.grpPrinters.Controls.Add(Me.SolrifenLookup1)
        Me.grpPrinters.Controls.Add(Me.btnUpdatePortraitReportPrinter)
        Me.grpPrinters.Controls.Add(Me.btnUpdateInvoicePrinter)
        Me.grpPrinters.Controls.Add(Me.SolrifenTextBox1)
        Me.grpPrinters.Controls.Add(Me.btnUpdateBarCodePrinter)
        Me.grpPrinters.Controls.Add(Me.btnUpdateLanscapeReportPrinter)
        Me.grpPrinters.Controls.Add(Me.Label2)
        Me.grpPrinters.Controls.Add(Me.Label4)
        Me.grpPrinters.Controls.Add(Me.SolrifenTextBox6)
        Me.grpPrinters.Controls.Add(Me.Label7)
        Me.grpPrinters.Controls.Add(Me.Label3)
        Me.grpPrinters.Location = New System.Drawing.Point(9, 9)
        Me.grpPrinters.Name = "grpPrinters"
        Me.grpPrinters.Padding = New System.Windows.Forms.Padding(2)
        Me.grpPrinters.Size = New System.Drawing.Size(487, 283)
        Me.grpPrinters.TabIndex = 20
        Me.grpPrinters.Text = "Printers"
        '
        'grpUpdates
        '
        Me.grpUpdates.Appearance.BackColor = System.Drawing.Color.FromArgb(244, 247, 252)
        Me.grpUpdates.Appearance.Options.UseBackColor = True
        Me.grpUpdates.Controls.Add(Me.Label6)
        Me.grpUpdates.Controls.Add(Me.Label5)
        Me.grpUpdates.Controls.Add(Me.SolrifenTextBox5)
        Me.grpUpdates.Location = New System.Drawing.Point(506, 149)
        Me.grpUpdates.Name = "grpUpdates"
        Me.grpUpdates.Padding = New System.Windows.Forms.Padding(2)
        Me.grpUpdates.Size = New System.Drawing.Size(511, 143)
        Me.grpUpdates.TabIndex = 21
        Me.grpUpdates.Text = "Updates"
        Me.grpUpdates.Visible = False
        '
        'grpScannerUtility
        '
        Me.grpScannerUtility.Appearance.BackColor = System.Drawing.Color.FromArgb(244, 247, 252)
        Me.grpScannerUtility.Appearance.Options.UseBackColor = True
        Me.grpScannerUtility.Controls.Add(Me.SolrifenButton1)
        Me.grpScannerUtility.Controls.Add(Me.Label11)
        Me.grpScannerUtility.Controls.Add(Me.SolrifenTextBox8)
        Me.grpScannerUtility.Controls.Add(Me.SolrifenLookup2)
        Me.grpScannerUtility.Controls.Add(Me.lblMachineName)
        Me.grpScannerUtility.Controls.Add(Me.Label12)
        Me.grpScannerUtility.Controls.Add(Me.Label14)
        Me.grpScannerUtility.Location = New System.Drawing.Point(506, 9)
        Me.grpScannerUtility.Name = "grpScannerUtility"
        Me.grpScannerUtility.Padding = New System.Windows.Forms.Padding(2)
        Me.grpScannerUtility.Size = New System.Drawing.Size(511, 131)
        Me.grpScannerUtility.TabIndex = 22
        Me.grpScannerUtility.Text = "Scanning Utility"
        '
        'grpCreditCard
        '
        Me.grpCreditCard.Appearance.BackColor = System.Drawing.Color.FromArgb(244, 247, 252)
        Me.grpCreditCard.Appearance.Options.UseBackColor = True
        Me.grpCreditCard.Controls.Add(Me.Payment)
        Me.grpCreditCard.Location = New System.Drawing.Point(9, 300)
        Me.grpCreditCard.Name = "grpCreditCard"
        Me.grpCreditCard.Padding = New System.Windows.Forms.Padding(2)
        Me.grpCreditCard.Size = New System.Drawing.Size(1008, 266)
        Me.grpCreditCard.TabIndex = 23
        Me.grpCreditCard.Text = "Credit Card Machines"
        '
        'Payment
        '
        Me.Payment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Payment.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.Payment.AppearancePage.Header.Options.UseFont = True
        Me.Payment.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.Payment.AppearancePage.HeaderActive.Options.UseFont = True
        Me.Payment.Location = New System.Drawing.Point(8, 27)
        Me.Payment.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.Payment.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Payment.Name = "Payment"
        Me.Payment.SelectedTabPage = Me.tbpPs
        Me.Payment.Size = New System.Drawing.Size(995, 230)
        Me.Payment.TabIndex = 25
        Me.Payment.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpPs, Me.Adyen})
        Me.Payment.Transition.AllowTransition = DevExpress.Utils.DefaultBoolean.[True]
        '
        'tbpPs
        '
        Me.tbpPs.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbpPs.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpPs.Controls.Add(Me.btnPSSelectDirectory)
        Me.tbpPs.Controls.Add(Me.SolrifenTextBox9)
        Me.tbpPs.Controls.Add(Me.SolrifenTextBox10)
        Me.tbpPs.Controls.Add(Me.LabelControl1)
        Me.tbpPs.Controls.Add(Me.LabelControl4)
        Me.tbpPs.Controls.Add(Me.btnChangePSTpi)
        Me.tbpPs.Controls.Add(Me.btnClearPSTpi)
        Me.tbpPs.Controls.Add(Me.rptSelectTpi)
        Me.tbpPs.Name = "tbpPs"
        Me.tbpPs.PageEnabled = False
        Me.tbpPs.Size = New System.Drawing.Size(991, 189)
        Me.tbpPs.Text = "Payment Sense"
        '
        'btnPSSelectDirectory
        '
        Me.btnPSSelectDirectory.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPSSelectDirectory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPSSelectDirectory.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPSSelectDirectory.Appearance.Options.UseBackColor = True
        Me.btnPSSelectDirectory.Appearance.Options.UseFont = True
        Me.btnPSSelectDirectory.Appearance.Options.UseForeColor = True
        Me.btnPSSelectDirectory.DefaultButton = False
        Me.btnPSSelectDirectory.DmsDataControl = Nothing
        Me.btnPSSelectDirectory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPSSelectDirectory.Location = New System.Drawing.Point(886, 13)
        Me.btnPSSelectDirectory.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPSSelectDirectory.Name = "btnPSSelectDirectory"
        Me.btnPSSelectDirectory.Size = New System.Drawing.Size(75, 23)
        Me.btnPSSelectDirectory.TabIndex = 24
        Me.btnPSSelectDirectory.Text = "Select"
        Me.btnPSSelectDirectory.UseVisualStyleBackColor = False
        '
        'SolrifenTextBox10
        '
        Me.SolrifenTextBox10.AIPrompt = ""
        Me.SolrifenTextBox10.Amc = 2
        Me.SolrifenTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox10.Appearance.Options.UseFont = True
        Me.SolrifenTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SolrifenTextBox10.DmsDataControl = Nothing
        Me.SolrifenTextBox10.HintText = ""
        Me.SolrifenTextBox10.IsModified = False
        Me.SolrifenTextBox10.IsSage = False
        Me.SolrifenTextBox10.Location = New System.Drawing.Point(620, 13)
        Me.SolrifenTextBox10.MultiLine = False
        Me.SolrifenTextBox10.MultiLineSeperator = "ü"
        Me.SolrifenTextBox10.Name = "SolrifenTextBox10"
        Me.SolrifenTextBox10.Padding = New System.Windows.Forms.Padding(1)
        Me.SolrifenTextBox10.Password = False
        Me.SolrifenTextBox10.ReadOnly = False
        Me.SolrifenTextBox10.RecordName = "paymentSenseSettings"
        Me.SolrifenTextBox10.SelectionStart = 0
        Me.SolrifenTextBox10.Size = New System.Drawing.Size(249, 24)
        Me.SolrifenTextBox10.Svmc = 0
        Me.SolrifenTextBox10.TabIndex = 23
        Me.SolrifenTextBox10.Type = DorleVo.DmsTextBox.DataType.Text
        Me.SolrifenTextBox10.Vmc = 0
        Me.SolrifenTextBox10.WordWrap = False
        '
        'LabelControl4
        '
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Location = New System.Drawing.Point(480, 16)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(132, 13)
        Me.LabelControl4.TabIndex = 22
        Me.LabelControl4.Text = "Directory to save Report"
        '
        'btnClearPSTpi
        '
        Me.btnClearPSTpi.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClearPSTpi.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearPSTpi.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClearPSTpi.Appearance.Options.UseBackColor = True
        Me.btnClearPSTpi.Appearance.Options.UseFont = True
        Me.btnClearPSTpi.Appearance.Options.UseForeColor = True
        Me.btnClearPSTpi.DefaultButton = False
        Me.btnClearPSTpi.DmsDataControl = Nothing
        Me.btnClearPSTpi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearPSTpi.Location = New System.Drawing.Point(341, 13)
        Me.btnClearPSTpi.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClearPSTpi.Name = "btnClearPSTpi"
        Me.btnClearPSTpi.Size = New System.Drawing.Size(75, 23)
        Me.btnClearPSTpi.TabIndex = 21
        Me.btnClearPSTpi.Text = "Clear"
        Me.btnClearPSTpi.UseVisualStyleBackColor = False
        '
        'Adyen
        '
        Me.Adyen.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.Adyen.Appearance.PageClient.Options.UseBackColor = True
        Me.Adyen.Controls.Add(Me.btnAdyenClear)
        Me.Adyen.Controls.Add(Me.TerminalList)
        Me.Adyen.Controls.Add(Me.PickMachine)
        Me.Adyen.Name = "Adyen"
        Me.Adyen.Size = New System.Drawing.Size(991, 133)
        Me.Adyen.Text = "Adyen settings"
        '
        'btnAdyenClear
        '
        Me.btnAdyenClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdyenClear.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAdyenClear.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdyenClear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAdyenClear.Appearance.Options.UseBackColor = True
        Me.btnAdyenClear.Appearance.Options.UseFont = True
        Me.btnAdyenClear.Appearance.Options.UseForeColor = True
        Me.btnAdyenClear.DefaultButton = False
        Me.btnAdyenClear.DmsDataControl = Nothing
        Me.btnAdyenClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdyenClear.Location = New System.Drawing.Point(457, 41)
        Me.btnAdyenClear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAdyenClear.Name = "btnAdyenClear"
        Me.btnAdyenClear.Size = New System.Drawing.Size(75, 23)
        Me.btnAdyenClear.TabIndex = 25
        Me.btnAdyenClear.Text = "Clear"
        Me.btnAdyenClear.UseVisualStyleBackColor = False
        '
        'TerminalList
        '
        Me.TerminalList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TerminalList.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminalList.FormattingEnabled = True
        Me.TerminalList.Location = New System.Drawing.Point(186, 53)
        Me.TerminalList.Name = "TerminalList"
        Me.TerminalList.Size = New System.Drawing.Size(254, 24)
        Me.TerminalList.TabIndex = 24
        '
        'PickMachine
        '
        Me.PickMachine.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.PickMachine.Location = New System.Drawing.Point(10, 53)
        Me.PickMachine.Name = "PickMachine"
        Me.PickMachine.Size = New System.Drawing.Size(170, 13)
        Me.PickMachine.TabIndex = 23
        Me.PickMachine.Text = "Selected terminal for this station"
        '
        'grpMSOAI
        '
        Me.grpMSOAI.Appearance.BackColor = System.Drawing.Color.FromArgb(244, 247, 252)
        Me.grpMSOAI.Appearance.Options.UseBackColor = True
        Me.grpMSOAI.Controls.Add(Me.Label9)
        Me.grpMSOAI.Controls.Add(Me.picNo)
        Me.grpMSOAI.Controls.Add(Me.Label10)
        Me.grpMSOAI.Controls.Add(Me.lblAddin)
        Me.grpMSOAI.Controls.Add(Me.picYes)
        Me.grpMSOAI.Controls.Add(Me.lblExcelVersion)
        Me.grpMSOAI.Controls.Add(Me.solrifenBtnAddinUpd)
        Me.grpMSOAI.Location = New System.Drawing.Point(9, 512)
        Me.grpMSOAI.Name = "grpMSOAI"
        Me.grpMSOAI.Padding = New System.Windows.Forms.Padding(2)
        Me.grpMSOAI.Size = New System.Drawing.Size(71, 23)
        Me.grpMSOAI.TabIndex = 24
        Me.grpMSOAI.Text = "MSOAI"
        Me.grpMSOAI.Visible = False
        '
        'frmWorkstationSetup
        '
        Me.AcceptButton = Me.btnSave
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(1209, 617)
        Me.Controls.Add(Me.grpMSOAI)
        Me.Controls.Add(Me.grpCreditCard)
        Me.Controls.Add(Me.grpScannerUtility)
        Me.Controls.Add(Me.grpUpdates)
        Me.Controls.Add(Me.grpPrinters)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmWorkstationSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmWorkstationSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmWorkstationSetup"
        Me.Text = "Workstation Setup [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.grpPrinters, 0)
        Me.Controls.SetChildIndex(Me.grpUpdates, 0)
        Me.Controls.SetChildIndex(Me.grpScannerUtility, 0)
        Me.Controls.SetChildIndex(Me.grpCreditCard, 0)
        Me.Controls.SetChildIndex(Me.grpMSOAI, 0)
        CType(Me.picNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpPrinters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPrinters.ResumeLayout(False)
        Me.grpPrinters.PerformLayout()
        CType(Me.grpUpdates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUpdates.ResumeLayout(False)
        Me.grpUpdates.PerformLayout()
        CType(Me.grpScannerUtility, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpScannerUtility.ResumeLayout(False)
        Me.grpScannerUtility.PerformLayout()
        CType(Me.grpCreditCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCreditCard.ResumeLayout(False)
        CType(Me.Payment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Payment.ResumeLayout(False)
        Me.tbpPs.ResumeLayout(False)
        Me.tbpPs.PerformLayout()
        Me.Adyen.ResumeLayout(False)
        CType(Me.grpMSOAI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMSOAI.ResumeLayout(False)
        Me.grpMSOAI.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents SolrifenTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents SolrifenTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents SolrifenTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents btnUpdateInvoicePrinter As DorleVo.DmsButton
    Friend WithEvents btnUpdateJobCardPrinter As DorleVo.DmsButton
    Friend WithEvents btnUpdatePortraitReportPrinter As DorleVo.DmsButton
    Friend WithEvents btnUpdateLanscapeReportPrinter As DorleVo.DmsButton
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents SolrifenTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents btnUpdateBarCodePrinter As DorleVo.DmsButton
    Friend WithEvents SolrifenTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents SolrifenLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblExcelVersion As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents lblAddin As DorleVo.DmsLabel
    Friend WithEvents solrifenBtnAddinUpd As DorleVo.DmsButton
    Friend WithEvents picYes As System.Windows.Forms.PictureBox
    Friend WithEvents picNo As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents SolrifenTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents lblMachineName As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents SolrifenLookup2 As DorleVo.DmsLookup
    Friend WithEvents SolrifenButton1 As DorleVo.DmsButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SolrifenTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents btnUpdateReceiptPrinter As DorleVo.DmsButton
    Friend WithEvents btnChangePSTpi As DorleVo.DmsButton
    Friend WithEvents SolrifenTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rptSelectTpi As DorleVo.DmsReport
    Friend WithEvents grpPrinters As DorleVo.DmsGroupControl
    Friend WithEvents grpUpdates As DorleVo.DmsGroupControl
    Friend WithEvents grpScannerUtility As DorleVo.DmsGroupControl
    Friend WithEvents grpCreditCard As DorleVo.DmsGroupControl
    Friend WithEvents grpMSOAI As DorleVo.DmsGroupControl
    Friend WithEvents btnClearPSTpi As DorleVo.DmsButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SolrifenTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents btnPSSelectDirectory As DorleVo.DmsButton
    Friend WithEvents Payment As DorleVo.NavTabControl
    Friend WithEvents tbpPs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Adyen As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PickMachine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TerminalList As System.Windows.Forms.ComboBox
    Friend WithEvents btnAdyenClear As DorleVo.DmsButton
    Friend WithEvents ofdFindAppref As OpenFileDialog
End Class
