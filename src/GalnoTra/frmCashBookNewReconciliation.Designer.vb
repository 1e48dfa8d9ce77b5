<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashBookNewReconciliation
#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents txtClosingBalance As DorleVo.DmsTextBox
    Friend WithEvents txtOpeningBalance As DorleVo.DmsTextBox
    Friend WithEvents txtClosingDate As DorleVo.DmsTextBox
    Friend WithEvents txtOpeningDate As DorleVo.DmsTextBox
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents btnRefresh As DorleVo.DmsButton
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tbUnreconciled As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tbReconciled As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptUnreconciled As DorleVo.DmsReport
    Friend WithEvents rptReconciled As DorleVo.DmsReport
    Friend WithEvents btnPrint As DorleVo.DmsButton
    Friend WithEvents btnLinktoBank As DorleVo.DmsButton
    Friend WithEvents rptBankTransactions As DorleVo.DmsReport
    Friend WithEvents btnCbPayment As DorleVo.DmsButton
    Friend WithEvents btnPlSupplier As DorleVo.DmsButton
    Friend WithEvents btnSlReceipt As DorleVo.DmsButton
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents btnVehicleReceipt As DorleVo.DmsButton
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnImport As DorleVo.DmsButton
    Friend WithEvents btnChangeDates As DorleVo.DmsButton
    Friend WithEvents btnExportUnreconciled As DorleVo.DmsButton
#End Region
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCashBookNewReconciliation))
        Dim clsDmsData7 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData8 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnSearch = New DorleVo.DmsButton()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnClose = New DorleVo.DmsButton()
        Me.txtClosingBalance = New DorleVo.DmsTextBox()
        Me.txtOpeningBalance = New DorleVo.DmsTextBox()
        Me.txtClosingDate = New DorleVo.DmsTextBox()
        Me.txtOpeningDate = New DorleVo.DmsTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnRefresh = New DorleVo.DmsButton()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tbUnreconciled = New DevExpress.XtraTab.XtraTabPage()
        Me.rptUnreconciled = New DorleVo.DmsReport()
        Me.tbReconciled = New DevExpress.XtraTab.XtraTabPage()
        Me.rptReconciled = New DorleVo.DmsReport()
        Me.btnPrint = New DorleVo.DmsButton()
        Me.btnExportUnreconciled = New DorleVo.DmsButton()
        Me.btnLinktoBank = New DorleVo.DmsButton()
        Me.rptBankTransactions = New DorleVo.DmsReport()
        Me.btnCbPayment = New DorleVo.DmsButton()
        Me.btnPlSupplier = New DorleVo.DmsButton()
        Me.btnSlReceipt = New DorleVo.DmsButton()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.btnVehicleReceipt = New DorleVo.DmsButton()
        Me.btnImport = New DorleVo.DmsButton()
        Me.btnChangeDates = New DorleVo.DmsButton()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbUnreconciled.SuspendLayout()
        Me.tbReconciled.SuspendLayout()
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.btnChangeDates)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.btnSearch)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Controls.Add(Me.txtClosingBalance)
        Me.GroupBox1.Controls.Add(Me.txtOpeningBalance)
        Me.GroupBox1.Controls.Add(Me.txtClosingDate)
        Me.GroupBox1.Controls.Add(Me.txtOpeningDate)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(1280, 100)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Bank Details"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 11
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 63)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "CashBookHeader"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 13
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.NumNoSep
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 33)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "CashBookHeader"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 12
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.NumNoSep
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(16, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 23)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Account No"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(16, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 23)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Sort Code"
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSearch.Appearance.Options.UseBackColor = True
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.Appearance.Options.UseForeColor = True
        Me.btnSearch.DefaultButton = False
        Me.btnSearch.DmsDataControl = Nothing
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Location = New System.Drawing.Point(1041, 33)
        Me.btnSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 6
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 13
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(903, 33)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "CashBookHeader"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 5
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label5.Location = New System.Drawing.Point(819, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 23)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Outstanding"
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(1041, 64)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Save"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'txtClosingBalance
        '
        Me.txtClosingBalance.AIPrompt = ""
        Me.txtClosingBalance.Amc = 5
        Me.txtClosingBalance.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClosingBalance.Appearance.Options.UseFont = True
        Me.txtClosingBalance.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtClosingBalance.DmsDataControl = Nothing
        Me.txtClosingBalance.HintText = ""
        Me.txtClosingBalance.IsModified = False
        Me.txtClosingBalance.IsSage = False
        Me.txtClosingBalance.Location = New System.Drawing.Point(650, 62)
        Me.txtClosingBalance.MultiLine = False
        Me.txtClosingBalance.MultiLineSeperator = "ü"
        Me.txtClosingBalance.Name = "txtClosingBalance"
        Me.txtClosingBalance.Password = False
        Me.txtClosingBalance.ReadOnly = False
        Me.txtClosingBalance.RecordName = "CashBookHeader"
        Me.txtClosingBalance.SelectionStart = CType(0, Object)
        Me.txtClosingBalance.Size = New System.Drawing.Size(104, 24)
        Me.txtClosingBalance.Svmc = 0
        Me.txtClosingBalance.TabIndex = 4
        Me.txtClosingBalance.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtClosingBalance.Vmc = 0
        Me.txtClosingBalance.WordWrap = False
        '
        'txtOpeningBalance
        '
        Me.txtOpeningBalance.AIPrompt = ""
        Me.txtOpeningBalance.Amc = 3
        Me.txtOpeningBalance.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOpeningBalance.Appearance.Options.UseFont = True
        Me.txtOpeningBalance.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOpeningBalance.DmsDataControl = Nothing
        Me.txtOpeningBalance.HintText = ""
        Me.txtOpeningBalance.IsModified = False
        Me.txtOpeningBalance.IsSage = False
        Me.txtOpeningBalance.Location = New System.Drawing.Point(376, 62)
        Me.txtOpeningBalance.MultiLine = False
        Me.txtOpeningBalance.MultiLineSeperator = "ü"
        Me.txtOpeningBalance.Name = "txtOpeningBalance"
        Me.txtOpeningBalance.Password = False
        Me.txtOpeningBalance.ReadOnly = False
        Me.txtOpeningBalance.RecordName = "CashBookHeader"
        Me.txtOpeningBalance.SelectionStart = CType(0, Object)
        Me.txtOpeningBalance.Size = New System.Drawing.Size(104, 24)
        Me.txtOpeningBalance.Svmc = 0
        Me.txtOpeningBalance.TabIndex = 2
        Me.txtOpeningBalance.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtOpeningBalance.Vmc = 0
        Me.txtOpeningBalance.WordWrap = False
        '
        'txtClosingDate
        '
        Me.txtClosingDate.AIPrompt = ""
        Me.txtClosingDate.Amc = 4
        Me.txtClosingDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClosingDate.Appearance.Options.UseFont = True
        Me.txtClosingDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtClosingDate.DmsDataControl = Nothing
        Me.txtClosingDate.HintText = ""
        Me.txtClosingDate.IsModified = False
        Me.txtClosingDate.IsSage = False
        Me.txtClosingDate.Location = New System.Drawing.Point(650, 32)
        Me.txtClosingDate.MultiLine = False
        Me.txtClosingDate.MultiLineSeperator = "ü"
        Me.txtClosingDate.Name = "txtClosingDate"
        Me.txtClosingDate.Password = False
        Me.txtClosingDate.ReadOnly = False
        Me.txtClosingDate.RecordName = "CashBookHeader"
        Me.txtClosingDate.SelectionStart = CType(0, Object)
        Me.txtClosingDate.Size = New System.Drawing.Size(104, 24)
        Me.txtClosingDate.Svmc = 0
        Me.txtClosingDate.TabIndex = 3
        Me.txtClosingDate.Type = DorleVo.DmsTextBox.DataType.Dat
        Me.txtClosingDate.Vmc = 0
        Me.txtClosingDate.WordWrap = False
        '
        'txtOpeningDate
        '
        Me.txtOpeningDate.AIPrompt = ""
        Me.txtOpeningDate.Amc = 2
        Me.txtOpeningDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOpeningDate.Appearance.Options.UseFont = True
        Me.txtOpeningDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOpeningDate.DmsDataControl = Nothing
        Me.txtOpeningDate.HintText = ""
        Me.txtOpeningDate.IsModified = False
        Me.txtOpeningDate.IsSage = False
        Me.txtOpeningDate.Location = New System.Drawing.Point(376, 33)
        Me.txtOpeningDate.MultiLine = False
        Me.txtOpeningDate.MultiLineSeperator = "ü"
        Me.txtOpeningDate.Name = "txtOpeningDate"
        Me.txtOpeningDate.Password = False
        Me.txtOpeningDate.ReadOnly = False
        Me.txtOpeningDate.RecordName = "CashBookHeader"
        Me.txtOpeningDate.SelectionStart = CType(0, Object)
        Me.txtOpeningDate.Size = New System.Drawing.Size(104, 23)
        Me.txtOpeningDate.Svmc = 0
        Me.txtOpeningDate.TabIndex = 1
        Me.txtOpeningDate.Type = DorleVo.DmsTextBox.DataType.Dat
        Me.txtOpeningDate.Vmc = 0
        Me.txtOpeningDate.WordWrap = False
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.Location = New System.Drawing.Point(554, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 23)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Closing Balance"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label3.Location = New System.Drawing.Point(554, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 23)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Closing Date"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(275, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Opening Balance"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(275, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Opening Date"
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRefresh.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRefresh.Appearance.Options.UseBackColor = True
        Me.btnRefresh.Appearance.Options.UseFont = True
        Me.btnRefresh.Appearance.Options.UseForeColor = True
        Me.btnRefresh.DefaultButton = False
        Me.btnRefresh.DmsDataControl = Nothing
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Location = New System.Drawing.Point(1205, 511)
        Me.btnRefresh.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 11
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(774, 115)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tbUnreconciled
        Me.TabControl1.Size = New System.Drawing.Size(519, 381)
        Me.TabControl1.TabIndex = 8
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbUnreconciled, Me.tbReconciled})
        '
        'tbUnreconciled
        '
        Me.tbUnreconciled.Controls.Add(Me.rptUnreconciled)
        Me.tbUnreconciled.Name = "tbUnreconciled"
        Me.tbUnreconciled.Size = New System.Drawing.Size(513, 353)
        Me.tbUnreconciled.Text = "UnReconciled"
        '
        'rptUnreconciled
        '
        Me.rptUnreconciled.AllowColumnMove = False
        Me.rptUnreconciled.AllowSort = True
        Me.rptUnreconciled.AllowUpdate = False
        Me.rptUnreconciled.AllowUpdateOnBlur = False
        Me.rptUnreconciled.AlternatingRows = True
        Me.rptUnreconciled.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptUnreconciled.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptUnreconciled.Appearance.Options.UseFont = True
        Me.rptUnreconciled.AutoFilter = True
        Me.rptUnreconciled.CaptionHeight = 17
        Me.rptUnreconciled.CollapseColor = System.Drawing.Color.Black
        Me.rptUnreconciled.ComboBoxSource = Nothing
        Me.rptUnreconciled.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptUnreconciled.DataMember = ""
        Me.rptUnreconciled.DataSource = Nothing
        Me.rptUnreconciled.DataView = Nothing
        clsDmsData7.NoEvents = False
        clsDmsData7.OperatingSilent = False
        clsDmsData7.SessionId = Nothing
        Me.rptUnreconciled.DmsDataControl = clsDmsData7
        Me.rptUnreconciled.ExpandColor = System.Drawing.Color.Black
        Me.rptUnreconciled.ExportInProgress = False
        Me.rptUnreconciled.FetchRowStyles = True
        Me.rptUnreconciled.FilterBar = False
        Me.rptUnreconciled.GroupBar = True
        Me.rptUnreconciled.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptUnreconciled.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Multiline
        Me.rptUnreconciled.Heading = "Report"
        Me.rptUnreconciled.Location = New System.Drawing.Point(3, 9)
        Me.rptUnreconciled.LookupDataSource = Nothing
        Me.rptUnreconciled.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptUnreconciled.MarqueeStyle = Nothing
        Me.rptUnreconciled.MultiSelect = False
        Me.rptUnreconciled.Name = "rptUnreconciled"
        Me.rptUnreconciled.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptUnreconciled.ScrollTrack = False
        Me.rptUnreconciled.ShowSelectedCell = True
        Me.rptUnreconciled.Size = New System.Drawing.Size(502, 334)
        Me.rptUnreconciled.SourceDataView = Nothing
        Me.rptUnreconciled.TabIndex = 1
        Me.rptUnreconciled.ToolTipController = Nothing
        Me.rptUnreconciled.WrapCellPointer = True
        '
        'tbReconciled
        '
        Me.tbReconciled.Controls.Add(Me.rptReconciled)
        Me.tbReconciled.Name = "tbReconciled"
        Me.tbReconciled.Size = New System.Drawing.Size(513, 353)
        Me.tbReconciled.Text = "Reconciled"
        '
        'rptReconciled
        '
        Me.rptReconciled.AllowColumnMove = False
        Me.rptReconciled.AllowSort = True
        Me.rptReconciled.AllowUpdate = False
        Me.rptReconciled.AllowUpdateOnBlur = False
        Me.rptReconciled.AlternatingRows = True
        Me.rptReconciled.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptReconciled.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptReconciled.Appearance.Options.UseFont = True
        Me.rptReconciled.AutoFilter = True
        Me.rptReconciled.CaptionHeight = 17
        Me.rptReconciled.CollapseColor = System.Drawing.Color.Black
        Me.rptReconciled.ComboBoxSource = Nothing
        Me.rptReconciled.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptReconciled.DataMember = ""
        Me.rptReconciled.DataSource = Nothing
        Me.rptReconciled.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.rptReconciled.DmsDataControl = clsDmsData1
        Me.rptReconciled.ExpandColor = System.Drawing.Color.Black
        Me.rptReconciled.ExportInProgress = False
        Me.rptReconciled.FetchRowStyles = True
        Me.rptReconciled.FilterBar = False
        Me.rptReconciled.GroupBar = True
        Me.rptReconciled.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptReconciled.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Multiline
        Me.rptReconciled.Heading = "Report"
        Me.rptReconciled.Location = New System.Drawing.Point(9, 9)
        Me.rptReconciled.LookupDataSource = Nothing
        Me.rptReconciled.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptReconciled.MarqueeStyle = Nothing
        Me.rptReconciled.MultiSelect = False
        Me.rptReconciled.Name = "rptReconciled"
        Me.rptReconciled.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptReconciled.ScrollTrack = False
        Me.rptReconciled.ShowSelectedCell = True
        Me.rptReconciled.Size = New System.Drawing.Size(496, 334)
        Me.rptReconciled.SourceDataView = Nothing
        Me.rptReconciled.TabIndex = 2
        Me.rptReconciled.ToolTipController = Nothing
        Me.rptReconciled.WrapCellPointer = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrint.Appearance.Options.UseBackColor = True
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Appearance.Options.UseForeColor = True
        Me.btnPrint.DefaultButton = False
        Me.btnPrint.DmsDataControl = Nothing
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Location = New System.Drawing.Point(1109, 511)
        Me.btnPrint.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 10
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnExportUnreconciled
        '
        Me.btnExportUnreconciled.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportUnreconciled.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnExportUnreconciled.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportUnreconciled.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnExportUnreconciled.Appearance.Options.UseBackColor = True
        Me.btnExportUnreconciled.Appearance.Options.UseFont = True
        Me.btnExportUnreconciled.Appearance.Options.UseForeColor = True
        Me.btnExportUnreconciled.DefaultButton = False
        Me.btnExportUnreconciled.DmsDataControl = Nothing
        Me.btnExportUnreconciled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportUnreconciled.Location = New System.Drawing.Point(1013, 511)
        Me.btnExportUnreconciled.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnExportUnreconciled.Name = "btnExportUnreconciled"
        Me.btnExportUnreconciled.Size = New System.Drawing.Size(72, 23)
        Me.btnExportUnreconciled.TabIndex = 9
        Me.btnExportUnreconciled.Text = "Export"
        Me.btnExportUnreconciled.UseVisualStyleBackColor = False
        '
        'btnLinktoBank
        '
        Me.btnLinktoBank.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLinktoBank.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnLinktoBank.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLinktoBank.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnLinktoBank.Appearance.Options.UseBackColor = True
        Me.btnLinktoBank.Appearance.Options.UseFont = True
        Me.btnLinktoBank.Appearance.Options.UseForeColor = True
        Me.btnLinktoBank.DefaultButton = False
        Me.btnLinktoBank.DmsDataControl = Nothing
        Me.btnLinktoBank.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLinktoBank.Location = New System.Drawing.Point(327, 513)
        Me.btnLinktoBank.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnLinktoBank.Name = "btnLinktoBank"
        Me.btnLinktoBank.Size = New System.Drawing.Size(72, 23)
        Me.btnLinktoBank.TabIndex = 12
        Me.btnLinktoBank.Text = "Link to Bank"
        Me.btnLinktoBank.UseVisualStyleBackColor = False
        Me.btnLinktoBank.Visible = False
        '
        'rptBankTransactions
        '
        Me.rptBankTransactions.AllowColumnMove = False
        Me.rptBankTransactions.AllowSort = True
        Me.rptBankTransactions.AllowUpdate = False
        Me.rptBankTransactions.AllowUpdateOnBlur = False
        Me.rptBankTransactions.AlternatingRows = True
        Me.rptBankTransactions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rptBankTransactions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptBankTransactions.Appearance.Options.UseFont = True
        Me.rptBankTransactions.AutoFilter = True
        Me.rptBankTransactions.CaptionHeight = 17
        Me.rptBankTransactions.CollapseColor = System.Drawing.Color.Black
        Me.rptBankTransactions.ComboBoxSource = Nothing
        Me.rptBankTransactions.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptBankTransactions.DataMember = ""
        Me.rptBankTransactions.DataSource = Nothing
        Me.rptBankTransactions.DataView = Nothing
        clsDmsData8.NoEvents = False
        clsDmsData8.OperatingSilent = False
        clsDmsData8.SessionId = Nothing
        Me.rptBankTransactions.DmsDataControl = clsDmsData8
        Me.rptBankTransactions.ExpandColor = System.Drawing.Color.Black
        Me.rptBankTransactions.ExportInProgress = False
        Me.rptBankTransactions.FetchRowStyles = True
        Me.rptBankTransactions.FilterBar = False
        Me.rptBankTransactions.GroupBar = True
        Me.rptBankTransactions.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptBankTransactions.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Multiline
        Me.rptBankTransactions.Heading = "Report"
        Me.rptBankTransactions.Location = New System.Drawing.Point(12, 148)
        Me.rptBankTransactions.LookupDataSource = Nothing
        Me.rptBankTransactions.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptBankTransactions.MarqueeStyle = Nothing
        Me.rptBankTransactions.MultiSelect = False
        Me.rptBankTransactions.Name = "rptBankTransactions"
        Me.rptBankTransactions.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptBankTransactions.ScrollTrack = False
        Me.rptBankTransactions.ShowSelectedCell = True
        Me.rptBankTransactions.Size = New System.Drawing.Size(645, 347)
        Me.rptBankTransactions.SourceDataView = Nothing
        Me.rptBankTransactions.TabIndex = 13
        Me.rptBankTransactions.ToolTipController = Nothing
        Me.rptBankTransactions.WrapCellPointer = True
        '
        'btnCbPayment
        '
        Me.btnCbPayment.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCbPayment.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCbPayment.Appearance.Options.UseBackColor = True
        Me.btnCbPayment.Appearance.Options.UseForeColor = True
        Me.btnCbPayment.DefaultButton = False
        Me.btnCbPayment.DmsDataControl = Nothing
        Me.btnCbPayment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCbPayment.Location = New System.Drawing.Point(674, 148)
        Me.btnCbPayment.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCbPayment.Name = "btnCbPayment"
        Me.btnCbPayment.Size = New System.Drawing.Size(86, 23)
        Me.btnCbPayment.TabIndex = 14
        Me.btnCbPayment.Text = "C/B Payment"
        Me.btnCbPayment.UseVisualStyleBackColor = False
        '
        'btnPlSupplier
        '
        Me.btnPlSupplier.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPlSupplier.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPlSupplier.Appearance.Options.UseBackColor = True
        Me.btnPlSupplier.Appearance.Options.UseForeColor = True
        Me.btnPlSupplier.DefaultButton = False
        Me.btnPlSupplier.DmsDataControl = Nothing
        Me.btnPlSupplier.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlSupplier.Location = New System.Drawing.Point(674, 191)
        Me.btnPlSupplier.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPlSupplier.Name = "btnPlSupplier"
        Me.btnPlSupplier.Size = New System.Drawing.Size(86, 23)
        Me.btnPlSupplier.TabIndex = 15
        Me.btnPlSupplier.Text = "Supplier DD"
        Me.btnPlSupplier.UseVisualStyleBackColor = False
        '
        'btnSlReceipt
        '
        Me.btnSlReceipt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSlReceipt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSlReceipt.Appearance.Options.UseBackColor = True
        Me.btnSlReceipt.Appearance.Options.UseForeColor = True
        Me.btnSlReceipt.DefaultButton = False
        Me.btnSlReceipt.DmsDataControl = Nothing
        Me.btnSlReceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSlReceipt.Location = New System.Drawing.Point(674, 238)
        Me.btnSlReceipt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSlReceipt.Name = "btnSlReceipt"
        Me.btnSlReceipt.Size = New System.Drawing.Size(86, 23)
        Me.btnSlReceipt.TabIndex = 16
        Me.btnSlReceipt.Text = "SL Receipt"
        Me.btnSlReceipt.UseVisualStyleBackColor = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel1.Appearance.Options.UseFont = True
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(170, 115)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(152, 23)
        Me.DmsLabel1.TabIndex = 17
        Me.DmsLabel1.Text = "Bank Transactions"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'btnVehicleReceipt
        '
        Me.btnVehicleReceipt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnVehicleReceipt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnVehicleReceipt.Appearance.Options.UseBackColor = True
        Me.btnVehicleReceipt.Appearance.Options.UseForeColor = True
        Me.btnVehicleReceipt.DefaultButton = False
        Me.btnVehicleReceipt.DmsDataControl = Nothing
        Me.btnVehicleReceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVehicleReceipt.Location = New System.Drawing.Point(674, 284)
        Me.btnVehicleReceipt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnVehicleReceipt.Name = "btnVehicleReceipt"
        Me.btnVehicleReceipt.Size = New System.Drawing.Size(86, 23)
        Me.btnVehicleReceipt.TabIndex = 18
        Me.btnVehicleReceipt.Text = "Vehicle Receipt"
        Me.btnVehicleReceipt.UseVisualStyleBackColor = False
        '
        'btnImport
        '
        Me.btnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnImport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnImport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnImport.Appearance.Options.UseBackColor = True
        Me.btnImport.Appearance.Options.UseFont = True
        Me.btnImport.Appearance.Options.UseForeColor = True
        Me.btnImport.DefaultButton = False
        Me.btnImport.DmsDataControl = Nothing
        Me.btnImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImport.Location = New System.Drawing.Point(450, 513)
        Me.btnImport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(72, 23)
        Me.btnImport.TabIndex = 19
        Me.btnImport.Text = "Import"
        Me.btnImport.UseVisualStyleBackColor = False
        '
        'btnChangeDates
        '
        Me.btnChangeDates.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnChangeDates.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeDates.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnChangeDates.Appearance.Options.UseBackColor = True
        Me.btnChangeDates.Appearance.Options.UseFont = True
        Me.btnChangeDates.Appearance.Options.UseForeColor = True
        Me.btnChangeDates.DefaultButton = False
        Me.btnChangeDates.DmsDataControl = Nothing
        Me.btnChangeDates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeDates.Location = New System.Drawing.Point(903, 64)
        Me.btnChangeDates.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnChangeDates.Name = "btnChangeDates"
        Me.btnChangeDates.Size = New System.Drawing.Size(104, 23)
        Me.btnChangeDates.TabIndex = 14
        Me.btnChangeDates.Text = "Change Dates"
        Me.btnChangeDates.UseVisualStyleBackColor = False
        '
        'frmCashBookNewReconciliation
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1298, 548)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.btnVehicleReceipt)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.btnSlReceipt)
        Me.Controls.Add(Me.btnPlSupplier)
        Me.Controls.Add(Me.btnCbPayment)
        Me.Controls.Add(Me.rptBankTransactions)
        Me.Controls.Add(Me.btnLinktoBank)
        Me.Controls.Add(Me.btnExportUnreconciled)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.GroupBox1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmCashBookNewReconciliation.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCashBookNewReconciliation.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmCashBookNewReconciliation"
        Me.Text = "Reconciliation [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.btnRefresh, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnPrint, 0)
        Me.Controls.SetChildIndex(Me.btnExportUnreconciled, 0)
        Me.Controls.SetChildIndex(Me.btnLinktoBank, 0)
        Me.Controls.SetChildIndex(Me.rptBankTransactions, 0)
        Me.Controls.SetChildIndex(Me.btnCbPayment, 0)
        Me.Controls.SetChildIndex(Me.btnPlSupplier, 0)
        Me.Controls.SetChildIndex(Me.btnSlReceipt, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.btnVehicleReceipt, 0)
        Me.Controls.SetChildIndex(Me.btnImport, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbUnreconciled.ResumeLayout(False)
        Me.tbReconciled.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
