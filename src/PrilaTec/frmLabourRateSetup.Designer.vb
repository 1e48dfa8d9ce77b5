<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLabourRateSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLabourRateSetup))
        Dim dmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Me.btnUpdate = New DorleVo.DmsButton
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.TabControl1 = New DorleVo.NavTabControl
        Me.tabLabourRates = New DevExpress.XtraTab.XtraTabPage
        Me.GroupBox3 = New DorleVo.DmsGroupControl
        Me.DmsLabel1 = New DorleVo.DmsLabel
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.Label14 = New DorleVo.DmsLabel
        Me.DmsTextBox8 = New DorleVo.DmsTextBox
        Me.DmsTextBox9 = New DorleVo.DmsTextBox
        Me.Label9 = New DorleVo.DmsLabel
        Me.DmsTextBox10 = New DorleVo.DmsTextBox
        Me.Label10 = New DorleVo.DmsLabel
        Me.GroupBox2 = New DorleVo.DmsGroupControl
        Me.DmsTextBox7 = New DorleVo.DmsTextBox
        Me.Label7 = New DorleVo.DmsLabel
        Me.txtIntPartsRetail = New DorleVo.DmsTextBox
        Me.Label6 = New DorleVo.DmsLabel
        Me.DmsTextBox5 = New DorleVo.DmsTextBox
        Me.Label5 = New DorleVo.DmsLabel
        Me.GroupBox1 = New DorleVo.DmsGroupControl
        Me.DmsLabel2 = New DorleVo.DmsLabel
        Me.labourRatesReport = New DorleVo.DmsReport
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.Label1 = New DorleVo.DmsLabel
        Me.tabWarrantyRates = New DevExpress.XtraTab.XtraTabPage
        Me.txtServicePartsRetailLess = New DorleVo.DmsTextBox
        Me.txtServicePartsActualCost = New DorleVo.DmsTextBox
        Me.txtServicePartsVor = New DorleVo.DmsTextBox
        Me.txtServiceCostPlus = New DorleVo.DmsTextBox
        Me.DmsLookup4 = New DorleVo.DmsLookup
        Me.txtCustPartsRetailLess = New DorleVo.DmsTextBox
        Me.txtCustPartsActCost = New DorleVo.DmsTextBox
        Me.txtCustPartsVor = New DorleVo.DmsTextBox
        Me.txtCustPartsCost = New DorleVo.DmsTextBox
        Me.DmsLookup3 = New DorleVo.DmsLookup
        Me.DmsTextBox6 = New DorleVo.DmsTextBox
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.Label17 = New DorleVo.DmsLabel
        Me.Label16 = New DorleVo.DmsLabel
        Me.Label15 = New DorleVo.DmsLabel
        Me.txtPartsRetailLess = New DorleVo.DmsTextBox
        Me.txtPartsActualCost = New DorleVo.DmsTextBox
        Me.txtPartsVorPlus = New DorleVo.DmsTextBox
        Me.txtPartsCostPlus = New DorleVo.DmsTextBox
        Me.btnSaveWarranty = New DorleVo.DmsButton
        Me.lblPartsRetailLess = New DorleVo.DmsLabel
        Me.lblPartsActualCost = New DorleVo.DmsLabel
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.DmsLookup2 = New DorleVo.DmsLookup
        Me.Label12 = New DorleVo.DmsLabel
        Me.lblPartsVorPlus = New DorleVo.DmsLabel
        Me.lblPartsCostPlus = New DorleVo.DmsLabel
        Me.Label3 = New DorleVo.DmsLabel
        Me.DmsLookup1 = New DorleVo.DmsLookup
        Me.Label2 = New DorleVo.DmsLabel
        Me.tabJobTypes = New DevExpress.XtraTab.XtraTabPage
        Me.btnAddJobType = New DorleVo.DmsButton
        Me.btnSaveJobTypes = New DorleVo.DmsButton
        Me.GroupBox4 = New DorleVo.DmsGroupControl
        Me.txtJobTypeLabourRate = New DorleVo.DmsTextBox
        Me.txtJobTypeMot = New DorleVo.DmsLookup
        Me.txtJobTypeDescription = New DorleVo.DmsTextBox
        Me.Label13 = New DorleVo.DmsLabel
        Me.Label11 = New DorleVo.DmsLabel
        Me.Label4 = New DorleVo.DmsLabel
        Me.tableJobTypes = New DorleVo.DmsTable
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabLabourRates.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tabWarrantyRates.SuspendLayout()
        Me.tabJobTypes.SuspendLayout()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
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
        'btnUpdate
        '
        Me.btnUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdate.Appearance.Options.UseBackColor = True
        Me.btnUpdate.Appearance.Options.UseBorderColor = True
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnUpdate.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.AppearanceHovered.Options.UseBackColor = True
        Me.btnUpdate.AppearanceHovered.Options.UseForeColor = True
        Me.btnUpdate.DefaultButton = True
        Me.btnUpdate.DmsDataControl = Nothing
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(598, 477)
        Me.btnUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 9
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'TabPage1
        '
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(528, 494)
        Me.TabPage1.Text = "Labour Rates"
        '
        'TabControl1
        '
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabLabourRates
        Me.TabControl1.Size = New System.Drawing.Size(680, 544)
        Me.TabControl1.TabIndex = 6
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLabourRates, Me.tabWarrantyRates, Me.tabJobTypes})
        '
        'tabLabourRates
        '
        Me.tabLabourRates.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabLabourRates.Appearance.PageClient.Options.UseBackColor = True
        Me.tabLabourRates.Controls.Add(Me.GroupBox3)
        Me.tabLabourRates.Controls.Add(Me.GroupBox2)
        Me.tabLabourRates.Controls.Add(Me.GroupBox1)
        Me.tabLabourRates.Controls.Add(Me.btnUpdate)
        Me.tabLabourRates.Name = "tabLabourRates"
        Me.tabLabourRates.Size = New System.Drawing.Size(676, 503)
        Me.tabLabourRates.Text = "Labour Rates"
        '
        'GroupBox3
        '
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.DmsLabel1)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 360)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(649, 96)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.Text = "Sales Rates"
        '
        'DmsLabel1
        '
        Me.DmsLabel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsLabel1.Appearance.Options.UseBackColor = True
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(27, 61)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(75, 13)
        Me.DmsLabel1.TabIndex = 10
        Me.DmsLabel1.Text = "Parts Cost + %"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 21
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(384, 28)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "LabourRates"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 7
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'Label14
        '
        Me.Label14.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Appearance.Options.UseBackColor = True
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(271, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(94, 13)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Labour Rate (Used)"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 17
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(384, 57)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "LabourRates"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 8
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 18
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(136, 57)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "LabourRates"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 6
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'Label9
        '
        Me.Label9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Appearance.Options.UseBackColor = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(271, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Parts Retail - %"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 16
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(136, 28)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "LabourRates"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 5
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        '
        'Label10
        '
        Me.Label10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Appearance.Options.UseBackColor = True
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(27, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Labour Rate (New)"
        Me.Label10.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtIntPartsRetail)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 256)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(649, 96)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.Text = "Internal Rate"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 15
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(384, 54)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "LabourRates"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 4
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'Label7
        '
        Me.Label7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Appearance.Options.UseBackColor = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(27, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Parts Cost + %"
        Me.Label7.TextAlign = Nothing
        '
        'txtIntPartsRetail
        '
        Me.txtIntPartsRetail.AIPrompt = ""
        Me.txtIntPartsRetail.Amc = 14
        Me.txtIntPartsRetail.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntPartsRetail.Appearance.Options.UseFont = True
        Me.txtIntPartsRetail.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtIntPartsRetail.DmsDataControl = Nothing
        Me.txtIntPartsRetail.HintText = ""
        Me.txtIntPartsRetail.IsModified = False
        Me.txtIntPartsRetail.IsSage = False
        Me.txtIntPartsRetail.Location = New System.Drawing.Point(136, 54)
        Me.txtIntPartsRetail.MultiLine = False
        Me.txtIntPartsRetail.MultiLineSeperator = "ü"
        Me.txtIntPartsRetail.Name = "txtIntPartsRetail"
        Me.txtIntPartsRetail.Padding = New System.Windows.Forms.Padding(1)
        Me.txtIntPartsRetail.Password = False
        Me.txtIntPartsRetail.ReadOnly = False
        Me.txtIntPartsRetail.RecordName = "LabourRates"
        Me.txtIntPartsRetail.SelectionStart = 0
        Me.txtIntPartsRetail.Size = New System.Drawing.Size(96, 24)
        Me.txtIntPartsRetail.Svmc = 0
        Me.txtIntPartsRetail.TabIndex = 3
        Me.txtIntPartsRetail.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtIntPartsRetail.Vmc = 0
        Me.txtIntPartsRetail.WordWrap = False
        '
        'Label6
        '
        Me.Label6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Appearance.Options.UseBackColor = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(271, 58)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Parts Retail - %"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 13
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(136, 26)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "LabourRates"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 2
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'Label5
        '
        Me.Label5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Appearance.Options.UseBackColor = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(27, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Labour Rate"
        Me.Label5.TextAlign = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.DmsLabel2)
        Me.GroupBox1.Controls.Add(Me.labourRatesReport)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(649, 241)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.Text = "Labour Rate"
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(27, 62)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(104, 13)
        Me.DmsLabel2.TabIndex = 4
        Me.DmsLabel2.Text = "Vehicle Labour Rates:"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'labourRatesReport
        '
        Me.labourRatesReport.AllowColumnMove = True
        Me.labourRatesReport.AllowSort = True
        Me.labourRatesReport.AllowUpdate = False
        Me.labourRatesReport.AllowUpdateOnBlur = False
        Me.labourRatesReport.AlternatingRows = False
        Me.labourRatesReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.labourRatesReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labourRatesReport.Appearance.Options.UseBorderColor = True
        Me.labourRatesReport.Appearance.Options.UseFont = True
        Me.labourRatesReport.AutoFilter = True
        Me.labourRatesReport.CacheResults = False
        Me.labourRatesReport.CaptionHeight = 0
        Me.labourRatesReport.CollapseColor = System.Drawing.Color.Empty
        Me.labourRatesReport.ComboBoxSource = Nothing
        Me.labourRatesReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.labourRatesReport.DataMember = ""
        Me.labourRatesReport.DataSource = Nothing
        Me.labourRatesReport.DataView = Nothing
        Me.labourRatesReport.DisableDefaultRightClick = False
        dmsData1.NoEvents = False
        dmsData1.OperatingSilent = False
        dmsData1.SessionId = Nothing
        Me.labourRatesReport.DmsDataControl = dmsData1
        Me.labourRatesReport.ExpandColor = System.Drawing.Color.Empty
        Me.labourRatesReport.ExportInProgress = False
        Me.labourRatesReport.FetchRowStyles = False
        Me.labourRatesReport.FilterBar = False
        Me.labourRatesReport.GroupBar = False
        Me.labourRatesReport.GroupByCaption = Nothing
        Me.labourRatesReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.labourRatesReport.Heading = Nothing
        Me.labourRatesReport.Location = New System.Drawing.Point(27, 81)
        Me.labourRatesReport.LookupDataSource = Nothing
        Me.labourRatesReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.labourRatesReport.MarqueeStyle = Nothing
        Me.labourRatesReport.MultiSelect = False
        Me.labourRatesReport.Name = "labourRatesReport"
        Me.labourRatesReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.labourRatesReport.ScrollTrack = False
        Me.labourRatesReport.ShowSelectedCell = True
        Me.labourRatesReport.Size = New System.Drawing.Size(205, 155)
        Me.labourRatesReport.SourceDataView = Nothing
        Me.labourRatesReport.TabIndex = 2
        Me.labourRatesReport.ToolTipController = Nothing
        Me.labourRatesReport.WrapCellPointer = False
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(136, 26)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "LabourRates"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(27, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Default Rate"
        Me.Label1.TextAlign = Nothing
        '
        'tabWarrantyRates
        '
        Me.tabWarrantyRates.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabWarrantyRates.Appearance.PageClient.Options.UseBackColor = True
        Me.tabWarrantyRates.Controls.Add(Me.txtServicePartsRetailLess)
        Me.tabWarrantyRates.Controls.Add(Me.txtServicePartsActualCost)
        Me.tabWarrantyRates.Controls.Add(Me.txtServicePartsVor)
        Me.tabWarrantyRates.Controls.Add(Me.txtServiceCostPlus)
        Me.tabWarrantyRates.Controls.Add(Me.DmsLookup4)
        Me.tabWarrantyRates.Controls.Add(Me.txtCustPartsRetailLess)
        Me.tabWarrantyRates.Controls.Add(Me.txtCustPartsActCost)
        Me.tabWarrantyRates.Controls.Add(Me.txtCustPartsVor)
        Me.tabWarrantyRates.Controls.Add(Me.txtCustPartsCost)
        Me.tabWarrantyRates.Controls.Add(Me.DmsLookup3)
        Me.tabWarrantyRates.Controls.Add(Me.DmsTextBox6)
        Me.tabWarrantyRates.Controls.Add(Me.DmsTextBox4)
        Me.tabWarrantyRates.Controls.Add(Me.Label17)
        Me.tabWarrantyRates.Controls.Add(Me.Label16)
        Me.tabWarrantyRates.Controls.Add(Me.Label15)
        Me.tabWarrantyRates.Controls.Add(Me.txtPartsRetailLess)
        Me.tabWarrantyRates.Controls.Add(Me.txtPartsActualCost)
        Me.tabWarrantyRates.Controls.Add(Me.txtPartsVorPlus)
        Me.tabWarrantyRates.Controls.Add(Me.txtPartsCostPlus)
        Me.tabWarrantyRates.Controls.Add(Me.btnSaveWarranty)
        Me.tabWarrantyRates.Controls.Add(Me.lblPartsRetailLess)
        Me.tabWarrantyRates.Controls.Add(Me.lblPartsActualCost)
        Me.tabWarrantyRates.Controls.Add(Me.DmsTextBox2)
        Me.tabWarrantyRates.Controls.Add(Me.DmsLookup2)
        Me.tabWarrantyRates.Controls.Add(Me.Label12)
        Me.tabWarrantyRates.Controls.Add(Me.lblPartsVorPlus)
        Me.tabWarrantyRates.Controls.Add(Me.lblPartsCostPlus)
        Me.tabWarrantyRates.Controls.Add(Me.Label3)
        Me.tabWarrantyRates.Controls.Add(Me.DmsLookup1)
        Me.tabWarrantyRates.Controls.Add(Me.Label2)
        Me.tabWarrantyRates.Name = "tabWarrantyRates"
        Me.tabWarrantyRates.Size = New System.Drawing.Size(674, 516)
        Me.tabWarrantyRates.Text = "Warranty Rates"
        '
        'txtServicePartsRetailLess
        '
        Me.txtServicePartsRetailLess.AIPrompt = ""
        Me.txtServicePartsRetailLess.Amc = 21
        Me.txtServicePartsRetailLess.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServicePartsRetailLess.Appearance.Options.UseFont = True
        Me.txtServicePartsRetailLess.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtServicePartsRetailLess.DmsDataControl = Nothing
        Me.txtServicePartsRetailLess.Enabled = False
        Me.txtServicePartsRetailLess.HintText = ""
        Me.txtServicePartsRetailLess.IsModified = False
        Me.txtServicePartsRetailLess.IsSage = False
        Me.txtServicePartsRetailLess.Location = New System.Drawing.Point(368, 240)
        Me.txtServicePartsRetailLess.MultiLine = False
        Me.txtServicePartsRetailLess.MultiLineSeperator = "ü"
        Me.txtServicePartsRetailLess.Name = "txtServicePartsRetailLess"
        Me.txtServicePartsRetailLess.Padding = New System.Windows.Forms.Padding(1)
        Me.txtServicePartsRetailLess.Password = False
        Me.txtServicePartsRetailLess.ReadOnly = False
        Me.txtServicePartsRetailLess.RecordName = "Warranty"
        Me.txtServicePartsRetailLess.SelectionStart = 0
        Me.txtServicePartsRetailLess.Size = New System.Drawing.Size(80, 24)
        Me.txtServicePartsRetailLess.Svmc = 0
        Me.txtServicePartsRetailLess.TabIndex = 18
        Me.txtServicePartsRetailLess.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtServicePartsRetailLess.Vmc = 0
        Me.txtServicePartsRetailLess.WordWrap = False
        '
        'txtServicePartsActualCost
        '
        Me.txtServicePartsActualCost.AIPrompt = ""
        Me.txtServicePartsActualCost.Amc = 20
        Me.txtServicePartsActualCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServicePartsActualCost.Appearance.Options.UseFont = True
        Me.txtServicePartsActualCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtServicePartsActualCost.DmsDataControl = Nothing
        Me.txtServicePartsActualCost.Enabled = False
        Me.txtServicePartsActualCost.HintText = ""
        Me.txtServicePartsActualCost.IsModified = False
        Me.txtServicePartsActualCost.IsSage = False
        Me.txtServicePartsActualCost.Location = New System.Drawing.Point(368, 208)
        Me.txtServicePartsActualCost.MultiLine = False
        Me.txtServicePartsActualCost.MultiLineSeperator = "ü"
        Me.txtServicePartsActualCost.Name = "txtServicePartsActualCost"
        Me.txtServicePartsActualCost.Padding = New System.Windows.Forms.Padding(1)
        Me.txtServicePartsActualCost.Password = False
        Me.txtServicePartsActualCost.ReadOnly = False
        Me.txtServicePartsActualCost.RecordName = "Warranty"
        Me.txtServicePartsActualCost.SelectionStart = 0
        Me.txtServicePartsActualCost.Size = New System.Drawing.Size(80, 24)
        Me.txtServicePartsActualCost.Svmc = 0
        Me.txtServicePartsActualCost.TabIndex = 17
        Me.txtServicePartsActualCost.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtServicePartsActualCost.Vmc = 0
        Me.txtServicePartsActualCost.WordWrap = False
        '
        'txtServicePartsVor
        '
        Me.txtServicePartsVor.AIPrompt = ""
        Me.txtServicePartsVor.Amc = 19
        Me.txtServicePartsVor.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServicePartsVor.Appearance.Options.UseFont = True
        Me.txtServicePartsVor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtServicePartsVor.DmsDataControl = Nothing
        Me.txtServicePartsVor.Enabled = False
        Me.txtServicePartsVor.HintText = ""
        Me.txtServicePartsVor.IsModified = False
        Me.txtServicePartsVor.IsSage = False
        Me.txtServicePartsVor.Location = New System.Drawing.Point(368, 176)
        Me.txtServicePartsVor.MultiLine = False
        Me.txtServicePartsVor.MultiLineSeperator = "ü"
        Me.txtServicePartsVor.Name = "txtServicePartsVor"
        Me.txtServicePartsVor.Padding = New System.Windows.Forms.Padding(1)
        Me.txtServicePartsVor.Password = False
        Me.txtServicePartsVor.ReadOnly = False
        Me.txtServicePartsVor.RecordName = "Warranty"
        Me.txtServicePartsVor.SelectionStart = 0
        Me.txtServicePartsVor.Size = New System.Drawing.Size(80, 24)
        Me.txtServicePartsVor.Svmc = 0
        Me.txtServicePartsVor.TabIndex = 16
        Me.txtServicePartsVor.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtServicePartsVor.Vmc = 0
        Me.txtServicePartsVor.WordWrap = False
        '
        'txtServiceCostPlus
        '
        Me.txtServiceCostPlus.AIPrompt = ""
        Me.txtServiceCostPlus.Amc = 18
        Me.txtServiceCostPlus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServiceCostPlus.Appearance.Options.UseFont = True
        Me.txtServiceCostPlus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtServiceCostPlus.DmsDataControl = Nothing
        Me.txtServiceCostPlus.Enabled = False
        Me.txtServiceCostPlus.HintText = ""
        Me.txtServiceCostPlus.IsModified = False
        Me.txtServiceCostPlus.IsSage = False
        Me.txtServiceCostPlus.Location = New System.Drawing.Point(368, 144)
        Me.txtServiceCostPlus.MultiLine = False
        Me.txtServiceCostPlus.MultiLineSeperator = "ü"
        Me.txtServiceCostPlus.Name = "txtServiceCostPlus"
        Me.txtServiceCostPlus.Padding = New System.Windows.Forms.Padding(1)
        Me.txtServiceCostPlus.Password = False
        Me.txtServiceCostPlus.ReadOnly = False
        Me.txtServiceCostPlus.RecordName = "Warranty"
        Me.txtServiceCostPlus.SelectionStart = 0
        Me.txtServiceCostPlus.Size = New System.Drawing.Size(80, 24)
        Me.txtServiceCostPlus.Svmc = 0
        Me.txtServiceCostPlus.TabIndex = 15
        Me.txtServiceCostPlus.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtServiceCostPlus.Vmc = 0
        Me.txtServiceCostPlus.WordWrap = False
        '
        'DmsLookup4
        '
        Me.DmsLookup4.AllowCreate = False
        Me.DmsLookup4.Amc = 17
        Me.DmsLookup4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup4.Appearance.Options.UseFont = True
        Me.DmsLookup4.CacheResults = False
        Me.DmsLookup4.DefaultValue = "1"
        Me.DmsLookup4.Description = New String() {"Standard Cost + %", "Actual Cost + %", "Retail - %"}
        Me.DmsLookup4.DmsDataControl = Nothing
        Me.DmsLookup4.DmsRecordName = "Warranty"
        Me.DmsLookup4.IsCompany = False
        Me.DmsLookup4.Location = New System.Drawing.Point(368, 112)
        Me.DmsLookup4.LookupAmc = "0"
        Me.DmsLookup4.LookupData = ""
        Me.DmsLookup4.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup4.LookupItemName = Nothing
        Me.DmsLookup4.Name = "DmsLookup4"
        Me.DmsLookup4.Size = New System.Drawing.Size(96, 26)
        Me.DmsLookup4.Svmc = 0
        Me.DmsLookup4.TabIndex = 14
        Me.DmsLookup4.Value = New String() {"1", "2", "3"}
        Me.DmsLookup4.Vmc = 0
        '
        'txtCustPartsRetailLess
        '
        Me.txtCustPartsRetailLess.AIPrompt = ""
        Me.txtCustPartsRetailLess.Amc = 16
        Me.txtCustPartsRetailLess.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustPartsRetailLess.Appearance.Options.UseFont = True
        Me.txtCustPartsRetailLess.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCustPartsRetailLess.DmsDataControl = Nothing
        Me.txtCustPartsRetailLess.Enabled = False
        Me.txtCustPartsRetailLess.HintText = ""
        Me.txtCustPartsRetailLess.IsModified = False
        Me.txtCustPartsRetailLess.IsSage = False
        Me.txtCustPartsRetailLess.Location = New System.Drawing.Point(248, 240)
        Me.txtCustPartsRetailLess.MultiLine = False
        Me.txtCustPartsRetailLess.MultiLineSeperator = "ü"
        Me.txtCustPartsRetailLess.Name = "txtCustPartsRetailLess"
        Me.txtCustPartsRetailLess.Padding = New System.Windows.Forms.Padding(1)
        Me.txtCustPartsRetailLess.Password = False
        Me.txtCustPartsRetailLess.ReadOnly = False
        Me.txtCustPartsRetailLess.RecordName = "Warranty"
        Me.txtCustPartsRetailLess.SelectionStart = 0
        Me.txtCustPartsRetailLess.Size = New System.Drawing.Size(80, 24)
        Me.txtCustPartsRetailLess.Svmc = 0
        Me.txtCustPartsRetailLess.TabIndex = 12
        Me.txtCustPartsRetailLess.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtCustPartsRetailLess.Vmc = 0
        Me.txtCustPartsRetailLess.WordWrap = False
        '
        'txtCustPartsActCost
        '
        Me.txtCustPartsActCost.AIPrompt = ""
        Me.txtCustPartsActCost.Amc = 15
        Me.txtCustPartsActCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustPartsActCost.Appearance.Options.UseFont = True
        Me.txtCustPartsActCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCustPartsActCost.DmsDataControl = Nothing
        Me.txtCustPartsActCost.Enabled = False
        Me.txtCustPartsActCost.HintText = ""
        Me.txtCustPartsActCost.IsModified = False
        Me.txtCustPartsActCost.IsSage = False
        Me.txtCustPartsActCost.Location = New System.Drawing.Point(248, 208)
        Me.txtCustPartsActCost.MultiLine = False
        Me.txtCustPartsActCost.MultiLineSeperator = "ü"
        Me.txtCustPartsActCost.Name = "txtCustPartsActCost"
        Me.txtCustPartsActCost.Padding = New System.Windows.Forms.Padding(1)
        Me.txtCustPartsActCost.Password = False
        Me.txtCustPartsActCost.ReadOnly = False
        Me.txtCustPartsActCost.RecordName = "Warranty"
        Me.txtCustPartsActCost.SelectionStart = 0
        Me.txtCustPartsActCost.Size = New System.Drawing.Size(80, 24)
        Me.txtCustPartsActCost.Svmc = 0
        Me.txtCustPartsActCost.TabIndex = 11
        Me.txtCustPartsActCost.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtCustPartsActCost.Vmc = 0
        Me.txtCustPartsActCost.WordWrap = False
        '
        'txtCustPartsVor
        '
        Me.txtCustPartsVor.AIPrompt = ""
        Me.txtCustPartsVor.Amc = 14
        Me.txtCustPartsVor.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustPartsVor.Appearance.Options.UseFont = True
        Me.txtCustPartsVor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCustPartsVor.DmsDataControl = Nothing
        Me.txtCustPartsVor.Enabled = False
        Me.txtCustPartsVor.HintText = ""
        Me.txtCustPartsVor.IsModified = False
        Me.txtCustPartsVor.IsSage = False
        Me.txtCustPartsVor.Location = New System.Drawing.Point(248, 176)
        Me.txtCustPartsVor.MultiLine = False
        Me.txtCustPartsVor.MultiLineSeperator = "ü"
        Me.txtCustPartsVor.Name = "txtCustPartsVor"
        Me.txtCustPartsVor.Padding = New System.Windows.Forms.Padding(1)
        Me.txtCustPartsVor.Password = False
        Me.txtCustPartsVor.ReadOnly = False
        Me.txtCustPartsVor.RecordName = "Warranty"
        Me.txtCustPartsVor.SelectionStart = 0
        Me.txtCustPartsVor.Size = New System.Drawing.Size(80, 24)
        Me.txtCustPartsVor.Svmc = 0
        Me.txtCustPartsVor.TabIndex = 10
        Me.txtCustPartsVor.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtCustPartsVor.Vmc = 0
        Me.txtCustPartsVor.WordWrap = False
        '
        'txtCustPartsCost
        '
        Me.txtCustPartsCost.AIPrompt = ""
        Me.txtCustPartsCost.Amc = 13
        Me.txtCustPartsCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustPartsCost.Appearance.Options.UseFont = True
        Me.txtCustPartsCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCustPartsCost.DmsDataControl = Nothing
        Me.txtCustPartsCost.Enabled = False
        Me.txtCustPartsCost.HintText = ""
        Me.txtCustPartsCost.IsModified = False
        Me.txtCustPartsCost.IsSage = False
        Me.txtCustPartsCost.Location = New System.Drawing.Point(248, 144)
        Me.txtCustPartsCost.MultiLine = False
        Me.txtCustPartsCost.MultiLineSeperator = "ü"
        Me.txtCustPartsCost.Name = "txtCustPartsCost"
        Me.txtCustPartsCost.Padding = New System.Windows.Forms.Padding(1)
        Me.txtCustPartsCost.Password = False
        Me.txtCustPartsCost.ReadOnly = False
        Me.txtCustPartsCost.RecordName = "Warranty"
        Me.txtCustPartsCost.SelectionStart = 0
        Me.txtCustPartsCost.Size = New System.Drawing.Size(80, 24)
        Me.txtCustPartsCost.Svmc = 0
        Me.txtCustPartsCost.TabIndex = 9
        Me.txtCustPartsCost.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtCustPartsCost.Vmc = 0
        Me.txtCustPartsCost.WordWrap = False
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 12
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.CacheResults = False
        Me.DmsLookup3.DefaultValue = "1"
        Me.DmsLookup3.Description = New String() {"Standard Cost + %", "Actual Cost + %", "Retail - %"}
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Warranty"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(248, 112)
        Me.DmsLookup3.LookupAmc = "0"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = Nothing
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(96, 26)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 8
        Me.DmsLookup3.Value = New String() {"1", "2", "3"}
        Me.DmsLookup3.Vmc = 0
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 11
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(368, 80)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "Warranty"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 13
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 10
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(248, 80)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Warranty"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 7
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(368, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(109, 13)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "Service && Maintenance"
        Me.Label17.TextAlign = Nothing
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(248, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 13)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "Cust Services"
        Me.Label16.TextAlign = Nothing
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(136, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Normal"
        Me.Label15.TextAlign = Nothing
        '
        'txtPartsRetailLess
        '
        Me.txtPartsRetailLess.AIPrompt = ""
        Me.txtPartsRetailLess.Amc = 6
        Me.txtPartsRetailLess.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartsRetailLess.Appearance.Options.UseFont = True
        Me.txtPartsRetailLess.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPartsRetailLess.DmsDataControl = Nothing
        Me.txtPartsRetailLess.Enabled = False
        Me.txtPartsRetailLess.HintText = ""
        Me.txtPartsRetailLess.IsModified = False
        Me.txtPartsRetailLess.IsSage = False
        Me.txtPartsRetailLess.Location = New System.Drawing.Point(136, 240)
        Me.txtPartsRetailLess.MultiLine = False
        Me.txtPartsRetailLess.MultiLineSeperator = "ü"
        Me.txtPartsRetailLess.Name = "txtPartsRetailLess"
        Me.txtPartsRetailLess.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPartsRetailLess.Password = False
        Me.txtPartsRetailLess.ReadOnly = False
        Me.txtPartsRetailLess.RecordName = "Warranty"
        Me.txtPartsRetailLess.SelectionStart = 0
        Me.txtPartsRetailLess.Size = New System.Drawing.Size(80, 24)
        Me.txtPartsRetailLess.Svmc = 0
        Me.txtPartsRetailLess.TabIndex = 6
        Me.txtPartsRetailLess.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtPartsRetailLess.Vmc = 0
        Me.txtPartsRetailLess.WordWrap = False
        '
        'txtPartsActualCost
        '
        Me.txtPartsActualCost.AIPrompt = ""
        Me.txtPartsActualCost.Amc = 5
        Me.txtPartsActualCost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartsActualCost.Appearance.Options.UseFont = True
        Me.txtPartsActualCost.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPartsActualCost.DmsDataControl = Nothing
        Me.txtPartsActualCost.Enabled = False
        Me.txtPartsActualCost.HintText = ""
        Me.txtPartsActualCost.IsModified = False
        Me.txtPartsActualCost.IsSage = False
        Me.txtPartsActualCost.Location = New System.Drawing.Point(136, 208)
        Me.txtPartsActualCost.MultiLine = False
        Me.txtPartsActualCost.MultiLineSeperator = "ü"
        Me.txtPartsActualCost.Name = "txtPartsActualCost"
        Me.txtPartsActualCost.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPartsActualCost.Password = False
        Me.txtPartsActualCost.ReadOnly = False
        Me.txtPartsActualCost.RecordName = "Warranty"
        Me.txtPartsActualCost.SelectionStart = 0
        Me.txtPartsActualCost.Size = New System.Drawing.Size(80, 24)
        Me.txtPartsActualCost.Svmc = 0
        Me.txtPartsActualCost.TabIndex = 5
        Me.txtPartsActualCost.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtPartsActualCost.Vmc = 0
        Me.txtPartsActualCost.WordWrap = False
        '
        'txtPartsVorPlus
        '
        Me.txtPartsVorPlus.AIPrompt = ""
        Me.txtPartsVorPlus.Amc = 4
        Me.txtPartsVorPlus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartsVorPlus.Appearance.Options.UseFont = True
        Me.txtPartsVorPlus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPartsVorPlus.DmsDataControl = Nothing
        Me.txtPartsVorPlus.Enabled = False
        Me.txtPartsVorPlus.HintText = ""
        Me.txtPartsVorPlus.IsModified = False
        Me.txtPartsVorPlus.IsSage = False
        Me.txtPartsVorPlus.Location = New System.Drawing.Point(136, 176)
        Me.txtPartsVorPlus.MultiLine = False
        Me.txtPartsVorPlus.MultiLineSeperator = "ü"
        Me.txtPartsVorPlus.Name = "txtPartsVorPlus"
        Me.txtPartsVorPlus.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPartsVorPlus.Password = False
        Me.txtPartsVorPlus.ReadOnly = False
        Me.txtPartsVorPlus.RecordName = "Warranty"
        Me.txtPartsVorPlus.SelectionStart = 0
        Me.txtPartsVorPlus.Size = New System.Drawing.Size(80, 24)
        Me.txtPartsVorPlus.Svmc = 0
        Me.txtPartsVorPlus.TabIndex = 4
        Me.txtPartsVorPlus.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtPartsVorPlus.Vmc = 0
        Me.txtPartsVorPlus.WordWrap = False
        '
        'txtPartsCostPlus
        '
        Me.txtPartsCostPlus.AIPrompt = ""
        Me.txtPartsCostPlus.Amc = 3
        Me.txtPartsCostPlus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartsCostPlus.Appearance.Options.UseFont = True
        Me.txtPartsCostPlus.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPartsCostPlus.DmsDataControl = Nothing
        Me.txtPartsCostPlus.Enabled = False
        Me.txtPartsCostPlus.HintText = ""
        Me.txtPartsCostPlus.IsModified = False
        Me.txtPartsCostPlus.IsSage = False
        Me.txtPartsCostPlus.Location = New System.Drawing.Point(136, 144)
        Me.txtPartsCostPlus.MultiLine = False
        Me.txtPartsCostPlus.MultiLineSeperator = "ü"
        Me.txtPartsCostPlus.Name = "txtPartsCostPlus"
        Me.txtPartsCostPlus.Padding = New System.Windows.Forms.Padding(1)
        Me.txtPartsCostPlus.Password = False
        Me.txtPartsCostPlus.ReadOnly = False
        Me.txtPartsCostPlus.RecordName = "Warranty"
        Me.txtPartsCostPlus.SelectionStart = 0
        Me.txtPartsCostPlus.Size = New System.Drawing.Size(80, 24)
        Me.txtPartsCostPlus.Svmc = 0
        Me.txtPartsCostPlus.TabIndex = 3
        Me.txtPartsCostPlus.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtPartsCostPlus.Vmc = 0
        Me.txtPartsCostPlus.WordWrap = False
        '
        'btnSaveWarranty
        '
        Me.btnSaveWarranty.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveWarranty.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveWarranty.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSaveWarranty.Appearance.Options.UseBackColor = True
        Me.btnSaveWarranty.Appearance.Options.UseFont = True
        Me.btnSaveWarranty.Appearance.Options.UseForeColor = True
        Me.btnSaveWarranty.DefaultButton = False
        Me.btnSaveWarranty.DmsDataControl = Nothing
        Me.btnSaveWarranty.Enabled = False
        Me.btnSaveWarranty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveWarranty.Location = New System.Drawing.Point(384, 288)
        Me.btnSaveWarranty.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSaveWarranty.Name = "btnSaveWarranty"
        Me.btnSaveWarranty.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveWarranty.TabIndex = 19
        Me.btnSaveWarranty.Text = "Save"
        Me.btnSaveWarranty.UseVisualStyleBackColor = False
        '
        'lblPartsRetailLess
        '
        Me.lblPartsRetailLess.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPartsRetailLess.ImageAlign = Nothing
        Me.lblPartsRetailLess.Location = New System.Drawing.Point(16, 240)
        Me.lblPartsRetailLess.Name = "lblPartsRetailLess"
        Me.lblPartsRetailLess.Size = New System.Drawing.Size(79, 13)
        Me.lblPartsRetailLess.TabIndex = 14
        Me.lblPartsRetailLess.Text = "Parts Retail -  %"
        Me.lblPartsRetailLess.TextAlign = Nothing
        '
        'lblPartsActualCost
        '
        Me.lblPartsActualCost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPartsActualCost.ImageAlign = Nothing
        Me.lblPartsActualCost.Location = New System.Drawing.Point(16, 208)
        Me.lblPartsActualCost.Name = "lblPartsActualCost"
        Me.lblPartsActualCost.Size = New System.Drawing.Size(108, 13)
        Me.lblPartsActualCost.TabIndex = 13
        Me.lblPartsActualCost.Text = "Parts Actual Cost + %"
        Me.lblPartsActualCost.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(136, 80)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Warranty"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 1
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 2
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = False
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = New String() {"Standard Cost + %", "Actual Cost + %", "Retail - %"}
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Warranty"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(136, 112)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(96, 26)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 2
        Me.DmsLookup2.Value = New String() {"1", "2", "3"}
        Me.DmsLookup2.Vmc = 0
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(16, 120)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(107, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Parts Calculation Type"
        Me.Label12.TextAlign = Nothing
        '
        'lblPartsVorPlus
        '
        Me.lblPartsVorPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPartsVorPlus.ImageAlign = Nothing
        Me.lblPartsVorPlus.Location = New System.Drawing.Point(16, 176)
        Me.lblPartsVorPlus.Name = "lblPartsVorPlus"
        Me.lblPartsVorPlus.Size = New System.Drawing.Size(74, 13)
        Me.lblPartsVorPlus.TabIndex = 9
        Me.lblPartsVorPlus.Text = "Parts VOR + %"
        Me.lblPartsVorPlus.TextAlign = Nothing
        '
        'lblPartsCostPlus
        '
        Me.lblPartsCostPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPartsCostPlus.ImageAlign = Nothing
        Me.lblPartsCostPlus.Location = New System.Drawing.Point(16, 144)
        Me.lblPartsCostPlus.Name = "lblPartsCostPlus"
        Me.lblPartsCostPlus.Size = New System.Drawing.Size(75, 13)
        Me.lblPartsCostPlus.TabIndex = 8
        Me.lblPartsCostPlus.Text = "Parts Cost + %"
        Me.lblPartsCostPlus.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Labour Rate"
        Me.Label3.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = True
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "WarrantyMake"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(136, 24)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "MODEL.DATA"
        Me.DmsLookup1.LookupItemName = "MAKES"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(232, 26)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 6
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Vehicle Make"
        Me.Label2.TextAlign = Nothing
        '
        'tabJobTypes
        '
        Me.tabJobTypes.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabJobTypes.Appearance.PageClient.Options.UseBackColor = True
        Me.tabJobTypes.Controls.Add(Me.btnAddJobType)
        Me.tabJobTypes.Controls.Add(Me.btnSaveJobTypes)
        Me.tabJobTypes.Controls.Add(Me.GroupBox4)
        Me.tabJobTypes.Controls.Add(Me.tableJobTypes)
        Me.tabJobTypes.Name = "tabJobTypes"
        Me.tabJobTypes.Size = New System.Drawing.Size(674, 516)
        Me.tabJobTypes.Text = "Job Types"
        '
        'btnAddJobType
        '
        Me.btnAddJobType.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddJobType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddJobType.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddJobType.Appearance.Options.UseBackColor = True
        Me.btnAddJobType.Appearance.Options.UseFont = True
        Me.btnAddJobType.Appearance.Options.UseForeColor = True
        Me.btnAddJobType.DefaultButton = False
        Me.btnAddJobType.DmsDataControl = Nothing
        Me.btnAddJobType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddJobType.Location = New System.Drawing.Point(312, 233)
        Me.btnAddJobType.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddJobType.Name = "btnAddJobType"
        Me.btnAddJobType.Size = New System.Drawing.Size(75, 23)
        Me.btnAddJobType.TabIndex = 3
        Me.btnAddJobType.Text = "Add"
        Me.btnAddJobType.UseVisualStyleBackColor = False
        '
        'btnSaveJobTypes
        '
        Me.btnSaveJobTypes.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveJobTypes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveJobTypes.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSaveJobTypes.Appearance.Options.UseBackColor = True
        Me.btnSaveJobTypes.Appearance.Options.UseFont = True
        Me.btnSaveJobTypes.Appearance.Options.UseForeColor = True
        Me.btnSaveJobTypes.DefaultButton = False
        Me.btnSaveJobTypes.DmsDataControl = Nothing
        Me.btnSaveJobTypes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveJobTypes.Location = New System.Drawing.Point(568, 472)
        Me.btnSaveJobTypes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSaveJobTypes.Name = "btnSaveJobTypes"
        Me.btnSaveJobTypes.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveJobTypes.TabIndex = 2
        Me.btnSaveJobTypes.Text = "Save"
        Me.btnSaveJobTypes.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox4.Appearance.Options.UseBackColor = True
        Me.GroupBox4.Controls.Add(Me.txtJobTypeLabourRate)
        Me.GroupBox4.Controls.Add(Me.txtJobTypeMot)
        Me.GroupBox4.Controls.Add(Me.txtJobTypeDescription)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(312, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(304, 184)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.Text = "Update Line"
        '
        'txtJobTypeLabourRate
        '
        Me.txtJobTypeLabourRate.AIPrompt = ""
        Me.txtJobTypeLabourRate.Amc = 3
        Me.txtJobTypeLabourRate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobTypeLabourRate.Appearance.Options.UseFont = True
        Me.txtJobTypeLabourRate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtJobTypeLabourRate.DmsDataControl = Nothing
        Me.txtJobTypeLabourRate.HintText = ""
        Me.txtJobTypeLabourRate.IsModified = False
        Me.txtJobTypeLabourRate.IsSage = False
        Me.txtJobTypeLabourRate.Location = New System.Drawing.Point(120, 88)
        Me.txtJobTypeLabourRate.MultiLine = False
        Me.txtJobTypeLabourRate.MultiLineSeperator = "ü"
        Me.txtJobTypeLabourRate.Name = "txtJobTypeLabourRate"
        Me.txtJobTypeLabourRate.Padding = New System.Windows.Forms.Padding(1)
        Me.txtJobTypeLabourRate.Password = False
        Me.txtJobTypeLabourRate.ReadOnly = False
        Me.txtJobTypeLabourRate.RecordName = "JobTypes"
        Me.txtJobTypeLabourRate.SelectionStart = 0
        Me.txtJobTypeLabourRate.Size = New System.Drawing.Size(84, 24)
        Me.txtJobTypeLabourRate.Svmc = 0
        Me.txtJobTypeLabourRate.TabIndex = 5
        Me.txtJobTypeLabourRate.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtJobTypeLabourRate.Vmc = 1
        Me.txtJobTypeLabourRate.WordWrap = False
        '
        'txtJobTypeMot
        '
        Me.txtJobTypeMot.AllowCreate = False
        Me.txtJobTypeMot.Amc = 2
        Me.txtJobTypeMot.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobTypeMot.Appearance.Options.UseFont = True
        Me.txtJobTypeMot.CacheResults = False
        Me.txtJobTypeMot.DefaultValue = "0"
        Me.txtJobTypeMot.Description = New String() {"Yes", "No"}
        Me.txtJobTypeMot.DmsDataControl = Nothing
        Me.txtJobTypeMot.DmsRecordName = "JobTypes"
        Me.txtJobTypeMot.IsCompany = False
        Me.txtJobTypeMot.Location = New System.Drawing.Point(120, 56)
        Me.txtJobTypeMot.LookupAmc = "0"
        Me.txtJobTypeMot.LookupData = ""
        Me.txtJobTypeMot.LookupFileName = "PROFILE.TABLES"
        Me.txtJobTypeMot.LookupItemName = Nothing
        Me.txtJobTypeMot.Name = "txtJobTypeMot"
        Me.txtJobTypeMot.Size = New System.Drawing.Size(104, 24)
        Me.txtJobTypeMot.Svmc = 0
        Me.txtJobTypeMot.TabIndex = 4
        Me.txtJobTypeMot.Value = New String() {"1", "0"}
        Me.txtJobTypeMot.Vmc = 0
        '
        'txtJobTypeDescription
        '
        Me.txtJobTypeDescription.AIPrompt = ""
        Me.txtJobTypeDescription.Amc = 1
        Me.txtJobTypeDescription.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobTypeDescription.Appearance.Options.UseFont = True
        Me.txtJobTypeDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtJobTypeDescription.DmsDataControl = Nothing
        Me.txtJobTypeDescription.HintText = ""
        Me.txtJobTypeDescription.IsModified = False
        Me.txtJobTypeDescription.IsSage = False
        Me.txtJobTypeDescription.Location = New System.Drawing.Point(120, 24)
        Me.txtJobTypeDescription.MultiLine = False
        Me.txtJobTypeDescription.MultiLineSeperator = "ü"
        Me.txtJobTypeDescription.Name = "txtJobTypeDescription"
        Me.txtJobTypeDescription.Padding = New System.Windows.Forms.Padding(1)
        Me.txtJobTypeDescription.Password = False
        Me.txtJobTypeDescription.ReadOnly = False
        Me.txtJobTypeDescription.RecordName = "JobTypes"
        Me.txtJobTypeDescription.SelectionStart = 0
        Me.txtJobTypeDescription.Size = New System.Drawing.Size(168, 24)
        Me.txtJobTypeDescription.Svmc = 0
        Me.txtJobTypeDescription.TabIndex = 3
        Me.txtJobTypeDescription.Type = DorleVo.DmsTextBox.DataType.Alphanumeric
        Me.txtJobTypeDescription.Vmc = 1
        Me.txtJobTypeDescription.WordWrap = False
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(16, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Labour Rate"
        Me.Label13.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(16, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "MOT"
        Me.Label11.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Description"
        Me.Label4.TextAlign = Nothing
        '
        'tableJobTypes
        '
        Me.tableJobTypes.AllowManualSort = False
        Me.tableJobTypes.AllowMultiSelect = False
        Me.tableJobTypes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableJobTypes.Appearance.Options.UseFont = True
        Me.tableJobTypes.Backcolor = System.Drawing.Color.Empty
        Me.tableJobTypes.CacheResults = False
        Me.tableJobTypes.Checked = False
        Me.tableJobTypes.Cols = 0
        Me.tableJobTypes.ColumnAutoSize = True
        Me.tableJobTypes.DmsDataControl = Nothing
        Me.tableJobTypes.Location = New System.Drawing.Point(8, 8)
        Me.tableJobTypes.Name = "tableJobTypes"
        Me.tableJobTypes.NoRefresh = False
        Me.tableJobTypes.Size = New System.Drawing.Size(288, 248)
        Me.tableJobTypes.TabIndex = 0
        Me.tableJobTypes.TableStyle = DorleVo.DmsTable.Style.Single
        '
        'frmLabourRateSetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(707, 577)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmLabourRateSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmLabourRateSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmLabourRateSetup"
        Me.Text = "Labour Rate Setup [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabLabourRates.ResumeLayout(False)
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabWarrantyRates.ResumeLayout(False)
        Me.tabWarrantyRates.PerformLayout()
        Me.tabJobTypes.ResumeLayout(False)
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabLabourRates As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabWarrantyRates As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabJobTypes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents txtIntPartsRetail As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents GroupBox3 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents lblPartsVorPlus As DorleVo.DmsLabel
    Friend WithEvents lblPartsCostPlus As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents lblPartsActualCost As DorleVo.DmsLabel
    Friend WithEvents lblPartsRetailLess As DorleVo.DmsLabel
    Friend WithEvents btnSaveWarranty As DorleVo.DmsButton
    Friend WithEvents txtPartsCostPlus As DorleVo.DmsTextBox
    Friend WithEvents txtPartsVorPlus As DorleVo.DmsTextBox
    Friend WithEvents txtPartsActualCost As DorleVo.DmsTextBox
    Friend WithEvents txtPartsRetailLess As DorleVo.DmsTextBox
    Friend WithEvents tableJobTypes As DorleVo.DmsTable
    Friend WithEvents GroupBox4 As DorleVo.DmsGroupControl
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents txtJobTypeDescription As DorleVo.DmsTextBox
    Friend WithEvents txtJobTypeMot As DorleVo.DmsLookup
    Friend WithEvents txtJobTypeLabourRate As DorleVo.DmsTextBox
    Friend WithEvents btnSaveJobTypes As DorleVo.DmsButton
    Friend WithEvents btnAddJobType As DorleVo.DmsButton
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup4 As DorleVo.DmsLookup
    Friend WithEvents txtServicePartsActualCost As DorleVo.DmsTextBox
    Friend WithEvents txtServicePartsVor As DorleVo.DmsTextBox
    Friend WithEvents txtServiceCostPlus As DorleVo.DmsTextBox
    Friend WithEvents txtCustPartsRetailLess As DorleVo.DmsTextBox
    Friend WithEvents txtCustPartsActCost As DorleVo.DmsTextBox
    Friend WithEvents txtCustPartsVor As DorleVo.DmsTextBox
    Friend WithEvents txtCustPartsCost As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents txtServicePartsRetailLess As DorleVo.DmsTextBox
    Friend WithEvents labourRatesReport As DorleVo.DmsReport
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel

End Class
