<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRetailShopProductMaintenance
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabGroup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabLocal As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents btnPrintBarCode As DorleVo.DmsButton
    Friend WithEvents tabAudit As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptAudit As DorleVo.DmsReport
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents lblMaxStock As DorleVo.DmsLabel
    Friend WithEvents lblMinStock As DorleVo.DmsLabel
    Friend WithEvents txtMaxStock As DorleVo.DmsTextBox
    Friend WithEvents txtMinStock As DorleVo.DmsTextBox
    Friend WithEvents tabSalesHistory As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarHistory As DorleVo.DmsBarChart

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRetailShopProductMaintenance))
        Dim DmsData4 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.btnSearch = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabGroup = New DevExpress.XtraTab.XtraTabPage()
        Me.tabLocal = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.txtMinStock = New DorleVo.DmsTextBox()
        Me.txtMaxStock = New DorleVo.DmsTextBox()
        Me.lblMinStock = New DorleVo.DmsLabel()
        Me.lblMaxStock = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.btnPrintBarCode = New DorleVo.DmsButton()
        Me.tabAudit = New DevExpress.XtraTab.XtraTabPage()
        Me.rptAudit = New DorleVo.DmsReport()
        Me.tabSalesHistory = New DevExpress.XtraTab.XtraTabPage()
        Me.BarHistory = New DorleVo.DmsBarChart()
        Me.btnSave = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabLocal.SuspendLayout()
        Me.tabAudit.SuspendLayout()
        Me.tabSalesHistory.SuspendLayout()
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
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Product Code"
        Me.Label1.TextAlign = Nothing
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSearch.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSearch.Appearance.Options.UseBackColor = True
        Me.btnSearch.Appearance.Options.UseForeColor = True
        Me.btnSearch.DefaultButton = False
        Me.btnSearch.DmsDataControl = Nothing
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Location = New System.Drawing.Point(376, 16)
        Me.btnSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 32
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(136, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Part"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 31
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.NewInput
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(8, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabGroup
        Me.TabControl1.Size = New System.Drawing.Size(1262, 676)
        Me.TabControl1.TabIndex = 33
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGroup, Me.tabLocal, Me.tabAudit, Me.tabSalesHistory})
        '
        'tabGroup
        '
        Me.tabGroup.Name = "tabGroup"
        Me.tabGroup.Size = New System.Drawing.Size(1256, 648)
        Me.tabGroup.Text = "Group Product Details"
        '
        'tabLocal
        '
        Me.tabLocal.Controls.Add(Me.DmsTextBox6)
        Me.tabLocal.Controls.Add(Me.DmsLabel2)
        Me.tabLocal.Controls.Add(Me.DmsTextBox5)
        Me.tabLocal.Controls.Add(Me.DmsLabel1)
        Me.tabLocal.Controls.Add(Me.txtMinStock)
        Me.tabLocal.Controls.Add(Me.txtMaxStock)
        Me.tabLocal.Controls.Add(Me.lblMinStock)
        Me.tabLocal.Controls.Add(Me.lblMaxStock)
        Me.tabLocal.Controls.Add(Me.DmsLookup1)
        Me.tabLocal.Controls.Add(Me.Label5)
        Me.tabLocal.Controls.Add(Me.DmsTextBox4)
        Me.tabLocal.Controls.Add(Me.Label4)
        Me.tabLocal.Controls.Add(Me.DmsTextBox3)
        Me.tabLocal.Controls.Add(Me.Label3)
        Me.tabLocal.Controls.Add(Me.DmsTextBox2)
        Me.tabLocal.Controls.Add(Me.Label2)
        Me.tabLocal.Controls.Add(Me.btnPrintBarCode)
        Me.tabLocal.Name = "tabLocal"
        Me.tabLocal.Size = New System.Drawing.Size(1256, 648)
        Me.tabLocal.Text = "Local Details"
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 30
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(491, 24)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Part"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 47
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.DmsTextBox6.Vmc = 2
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(379, 27)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(66, 13)
        Me.DmsLabel2.TabIndex = 46
        Me.DmsLabel2.Text = "Bin Location 2"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 50
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(136, 214)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Part"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(77, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 45
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.NumericType
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(24, 214)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(87, 26)
        Me.DmsLabel1.TabIndex = 44
        Me.DmsLabel1.Text = "Retail Price (Branch Specific)"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'txtMinStock
        '
        Me.txtMinStock.AIPrompt = ""
        Me.txtMinStock.Amc = 37
        Me.txtMinStock.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMinStock.DmsDataControl = Nothing
        Me.txtMinStock.HintText = ""
        Me.txtMinStock.IsModified = False
        Me.txtMinStock.IsSage = False
        Me.txtMinStock.Location = New System.Drawing.Point(136, 184)
        Me.txtMinStock.MultiLine = False
        Me.txtMinStock.MultiLineSeperator = "ü"
        Me.txtMinStock.Name = "txtMinStock"
        Me.txtMinStock.Password = False
        Me.txtMinStock.ReadOnly = False
        Me.txtMinStock.RecordName = "Part"
        Me.txtMinStock.SelectionStart = 0
        Me.txtMinStock.Size = New System.Drawing.Size(48, 24)
        Me.txtMinStock.Svmc = 0
        Me.txtMinStock.TabIndex = 43
        Me.txtMinStock.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.txtMinStock.Vmc = 0
        Me.txtMinStock.WordWrap = False
        '
        'txtMaxStock
        '
        Me.txtMaxStock.AIPrompt = ""
        Me.txtMaxStock.Amc = 36
        Me.txtMaxStock.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMaxStock.DmsDataControl = Nothing
        Me.txtMaxStock.HintText = ""
        Me.txtMaxStock.IsModified = False
        Me.txtMaxStock.IsSage = False
        Me.txtMaxStock.Location = New System.Drawing.Point(136, 152)
        Me.txtMaxStock.MultiLine = False
        Me.txtMaxStock.MultiLineSeperator = "ü"
        Me.txtMaxStock.Name = "txtMaxStock"
        Me.txtMaxStock.Password = False
        Me.txtMaxStock.ReadOnly = False
        Me.txtMaxStock.RecordName = "Part"
        Me.txtMaxStock.SelectionStart = 0
        Me.txtMaxStock.Size = New System.Drawing.Size(48, 24)
        Me.txtMaxStock.Svmc = 0
        Me.txtMaxStock.TabIndex = 42
        Me.txtMaxStock.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.txtMaxStock.Vmc = 0
        Me.txtMaxStock.WordWrap = False
        '
        'lblMinStock
        '
        Me.lblMinStock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMinStock.ImageAlign = Nothing
        Me.lblMinStock.Location = New System.Drawing.Point(24, 191)
        Me.lblMinStock.Name = "lblMinStock"
        Me.lblMinStock.Size = New System.Drawing.Size(73, 13)
        Me.lblMinStock.TabIndex = 41
        Me.lblMinStock.Text = "Min Stock Level"
        Me.lblMinStock.TextAlign = Nothing
        '
        'lblMaxStock
        '
        Me.lblMaxStock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMaxStock.ImageAlign = Nothing
        Me.lblMaxStock.Location = New System.Drawing.Point(24, 157)
        Me.lblMaxStock.Name = "lblMaxStock"
        Me.lblMaxStock.Size = New System.Drawing.Size(77, 13)
        Me.lblMaxStock.TabIndex = 40
        Me.lblMaxStock.Text = "Max Stock Level"
        Me.lblMaxStock.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 34
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = "3"
        Me.DmsLookup1.Description = New String() {"Min/Max Topup", "Do Not Order Automatically"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Part"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(136, 120)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(256, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 39
        Me.DmsLookup1.Value = New String() {"3", "4"}
        Me.DmsLookup1.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(24, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Reorder Category"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 32
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(136, 88)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Part"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 37
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(24, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 13)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Stock on Hand"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 31
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(136, 56)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Part"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 35
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(24, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Local Bar Code"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 30
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(136, 24)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Part"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 33
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.DmsTextBox2.Vmc = 1
        Me.DmsTextBox2.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(24, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Bin Location"
        Me.Label2.TextAlign = Nothing
        '
        'btnPrintBarCode
        '
        Me.btnPrintBarCode.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintBarCode.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrintBarCode.Appearance.Options.UseBackColor = True
        Me.btnPrintBarCode.Appearance.Options.UseForeColor = True
        Me.btnPrintBarCode.DefaultButton = False
        Me.btnPrintBarCode.DmsDataControl = Nothing
        Me.btnPrintBarCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintBarCode.Location = New System.Drawing.Point(200, 88)
        Me.btnPrintBarCode.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPrintBarCode.Name = "btnPrintBarCode"
        Me.btnPrintBarCode.Size = New System.Drawing.Size(75, 23)
        Me.btnPrintBarCode.TabIndex = 35
        Me.btnPrintBarCode.Text = "Print Barcode"
        Me.btnPrintBarCode.UseVisualStyleBackColor = False
        '
        'tabAudit
        '
        Me.tabAudit.Controls.Add(Me.rptAudit)
        Me.tabAudit.Name = "tabAudit"
        Me.tabAudit.Size = New System.Drawing.Size(1256, 648)
        Me.tabAudit.Text = "Audit"
        '
        'rptAudit
        '
        Me.rptAudit.AllowColumnMove = True
        Me.rptAudit.AllowSort = True
        Me.rptAudit.AllowUpdate = False
        Me.rptAudit.AllowUpdateOnBlur = False
        Me.rptAudit.AlternatingRows = True
        Me.rptAudit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptAudit.AutoFilter = True
        Me.rptAudit.CacheResults = False
        Me.rptAudit.CaptionHeight = 17
        Me.rptAudit.CollapseColor = System.Drawing.Color.Black
        Me.rptAudit.ComboBoxSource = Nothing
        Me.rptAudit.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptAudit.DataMember = ""
        Me.rptAudit.DataSource = Nothing
        Me.rptAudit.DataView = Nothing
        Me.rptAudit.DisableDefaultRightClick = False
        DmsData4.NoEvents = False
        DmsData4.OperatingSilent = False
        DmsData4.SessionId = ""
        Me.rptAudit.DmsDataControl = DmsData4
        Me.rptAudit.ExpandColor = System.Drawing.Color.Black
        Me.rptAudit.ExportInProgress = False
        Me.rptAudit.FetchRowStyles = True
        Me.rptAudit.FilterBar = False
        Me.rptAudit.GroupBar = False
        Me.rptAudit.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptAudit.GroupSummary = DorleVo.DmsReport.GroupFooterMode.All
        Me.rptAudit.Heading = "Report"
        Me.rptAudit.Location = New System.Drawing.Point(8, 8)
        Me.rptAudit.LookupDataSource = Nothing
        Me.rptAudit.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptAudit.MarqueeStyle = Nothing
        Me.rptAudit.MultiSelect = False
        Me.rptAudit.Name = "rptAudit"
        Me.rptAudit.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptAudit.ScrollTrack = False
        Me.rptAudit.ShowSelectedCell = True
        Me.rptAudit.Size = New System.Drawing.Size(1240, 634)
        Me.rptAudit.SourceDataView = Nothing
        Me.rptAudit.TabIndex = 0
        Me.rptAudit.ToolTipController = Nothing
        Me.rptAudit.WrapCellPointer = True
        '
        'tabSalesHistory
        '
        Me.tabSalesHistory.Controls.Add(Me.BarHistory)
        Me.tabSalesHistory.Name = "tabSalesHistory"
        Me.tabSalesHistory.Size = New System.Drawing.Size(1256, 648)
        Me.tabSalesHistory.Text = "Sales History"
        '
        'BarHistory
        '
        Me.BarHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BarHistory.Data = Nothing
        Me.BarHistory.Location = New System.Drawing.Point(8, 8)
        Me.BarHistory.Name = "BarHistory"
        Me.BarHistory.Size = New System.Drawing.Size(1240, 634)
        Me.BarHistory.TabIndex = 1
        Me.BarHistory.XAxisName = "Month"
        Me.BarHistory.XLabelType = DorleVo.DmsBarChart.XLabelSequence.Label
        Me.BarHistory.YAxisName = "Sales"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.Enabled = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(1177, 16)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 34
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmRetailShopProductMaintenance
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1278, 736)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmRetailShopProductMaintenance.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmRetailShopProductMaintenance.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmRetailShopProductMaintenance"
        Me.Text = "Product Maintenance [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.btnSearch, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabLocal.ResumeLayout(False)
        Me.tabLocal.PerformLayout()
        Me.tabAudit.ResumeLayout(False)
        Me.tabSalesHistory.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
End Class
