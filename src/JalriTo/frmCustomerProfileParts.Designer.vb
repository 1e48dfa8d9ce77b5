Partial Class frmCustomerProfileParts
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup4 As DorleVo.DmsLookup
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup5 As DorleVo.DmsLookup
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtRetailLess As DorleVo.DmsTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtVanNo As DorleVo.DmsLookup
    Friend WithEvents btnVanReset As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup7 As DorleVo.DmsLookup
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents DmsLookup8 As DorleVo.DmsLookup
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tblWorkshopParts As DorleVo.DmsTable
    Friend WithEvents btnAddWorkshopParts As DorleVo.DmsButton
    Friend WithEvents DmsLookup6 As DorleVo.DmsLookup
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlHead As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dmsTblMatrix As DorleVo.DmsTable
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents dmsLuFranchise As DorleVo.DmsLookup
    Friend WithEvents DmsLookup10 As DorleVo.DmsLookup
    Friend WithEvents pnlPricing As System.Windows.Forms.Panel
    Friend WithEvents pnlDelivery As System.Windows.Forms.Panel
    Friend WithEvents pnlMisc As System.Windows.Forms.Panel
    Friend WithEvents pnlStock As System.Windows.Forms.Panel
    Friend WithEvents pnlWorkshop As System.Windows.Forms.Panel
    Friend WithEvents pnlVOR As System.Windows.Forms.Panel
    Friend WithEvents pnlVanDel As System.Windows.Forms.Panel
    Friend WithEvents pnlExtMatrix As System.Windows.Forms.Panel
    Friend WithEvents pnlPartsAdd As System.Windows.Forms.Panel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents pdlg As System.Windows.Forms.PrintDialog
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsLookup9 As DorleVo.DmsLookup
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsLookup11 As DorleVo.DmsLookup
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerProfileParts))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DmsLookup7 = New DorleVo.DmsLookup()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsLookup3 = New DorleVo.DmsLookup()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DmsLookup8 = New DorleVo.DmsLookup()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsLookup4 = New DorleVo.DmsLookup()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnAddWorkshopParts = New DorleVo.DmsButton()
        Me.tblWorkshopParts = New DorleVo.DmsTable()
        Me.DmsLookup10 = New DorleVo.DmsLookup()
        Me.dmsLuFranchise = New DorleVo.DmsLookup()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.dmsTblMatrix = New DorleVo.DmsTable()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.txtRetailLess = New DorleVo.DmsTextBox()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsLookup5 = New DorleVo.DmsLookup()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnVanReset = New DorleVo.DmsButton()
        Me.txtVanNo = New DorleVo.DmsLookup()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.pnlHead = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.pnlPricing = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlStock = New System.Windows.Forms.Panel()
        Me.TabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlVanDel = New System.Windows.Forms.Panel()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlVOR = New System.Windows.Forms.Panel()
        Me.TabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlPartsAdd = New System.Windows.Forms.Panel()
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlWorkshop = New System.Windows.Forms.Panel()
        Me.DmsLookup11 = New DorleVo.DmsLookup()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlExtMatrix = New System.Windows.Forms.Panel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.pnlDelivery = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.pnlMisc = New System.Windows.Forms.Panel()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.pdlg = New System.Windows.Forms.PrintDialog()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHead.SuspendLayout()
        Me.pnlPricing.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnlStock.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.pnlVanDel.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pnlVOR.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.pnlPartsAdd.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.pnlWorkshop.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.pnlExtMatrix.SuspendLayout()
        Me.pnlDelivery.SuspendLayout()
        Me.pnlMisc.SuspendLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(104, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Category"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = True
        Me.DmsLookup1.Amc = 2
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = True
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "PartsProfile"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(160, 24)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "P1"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(456, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 2
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label9.Location = New System.Drawing.Point(264, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 24)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "or"
        '
        'DmsLookup7
        '
        Me.DmsLookup7.AllowCreate = True
        Me.DmsLookup7.Amc = 24
        Me.DmsLookup7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup7.Appearance.Options.UseFont = True
        Me.DmsLookup7.CacheResults = True
        Me.DmsLookup7.DefaultValue = Nothing
        Me.DmsLookup7.Description = Nothing
        Me.DmsLookup7.DmsDataControl = Nothing
        Me.DmsLookup7.DmsRecordName = "PartsProfile"
        Me.DmsLookup7.IsCompany = False
        Me.DmsLookup7.Location = New System.Drawing.Point(368, 16)
        Me.DmsLookup7.LookupAmc = "1"
        Me.DmsLookup7.LookupData = ""
        Me.DmsLookup7.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup7.LookupItemName = "PARTS.DISCOUNT.TABLES.DESCRIPTION"
        Me.DmsLookup7.Name = "DmsLookup7"
        Me.DmsLookup7.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup7.Svmc = 0
        Me.DmsLookup7.TabIndex = 17
        Me.DmsLookup7.Value = Nothing
        Me.DmsLookup7.Vmc = 0
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label23.Location = New System.Drawing.Point(232, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 16)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "Extended Discount Table"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 9
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(368, 48)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "PartsProfile"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(128, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 15
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 8
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(88, 48)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "PartsProfile"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(136, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 14
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 7
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.CacheResults = True
        Me.DmsLookup3.DefaultValue = "0"
        Me.DmsLookup3.Description = New String() {"Retail", "Price Level 1", "Price Level 2", "Price Level 3", "Price Level 4"}
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "PartsProfile"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(88, 16)
        Me.DmsLookup3.LookupAmc = "0"
        Me.DmsLookup3.LookupData = ""
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = Nothing
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(136, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 13
        Me.DmsLookup3.Value = New String() {"0", "1", "2", "3", "4"}
        Me.DmsLookup3.Vmc = 0
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label8.Location = New System.Drawing.Point(304, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 24)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Cost + %"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label10.Location = New System.Drawing.Point(8, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 24)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Reduced by %"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label12.Location = New System.Drawing.Point(8, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Price Level"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label14.Location = New System.Drawing.Point(264, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 24)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "or"
        '
        'DmsLookup8
        '
        Me.DmsLookup8.AllowCreate = True
        Me.DmsLookup8.Amc = 26
        Me.DmsLookup8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup8.Appearance.Options.UseFont = True
        Me.DmsLookup8.CacheResults = True
        Me.DmsLookup8.DefaultValue = Nothing
        Me.DmsLookup8.Description = Nothing
        Me.DmsLookup8.DmsDataControl = Nothing
        Me.DmsLookup8.DmsRecordName = "PartsProfile"
        Me.DmsLookup8.IsCompany = False
        Me.DmsLookup8.Location = New System.Drawing.Point(368, 16)
        Me.DmsLookup8.LookupAmc = "1"
        Me.DmsLookup8.LookupData = ""
        Me.DmsLookup8.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup8.LookupItemName = "PARTS.DISCOUNT.TABLES.DESCRIPTION"
        Me.DmsLookup8.Name = "DmsLookup8"
        Me.DmsLookup8.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup8.Svmc = 0
        Me.DmsLookup8.TabIndex = 25
        Me.DmsLookup8.Value = Nothing
        Me.DmsLookup8.Vmc = 0
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label24.Location = New System.Drawing.Point(232, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(136, 16)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "Extended Discount Table"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 17
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(368, 48)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "PartsProfile"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(128, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 23
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 16
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(88, 48)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "PartsProfile"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(136, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 22
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsLookup4
        '
        Me.DmsLookup4.AllowCreate = False
        Me.DmsLookup4.Amc = 15
        Me.DmsLookup4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup4.Appearance.Options.UseFont = True
        Me.DmsLookup4.CacheResults = True
        Me.DmsLookup4.DefaultValue = Nothing
        Me.DmsLookup4.Description = New String() {"Retail", "Price Level 1", "Price Level 2", "Price Level 3", "Price Level 4"}
        Me.DmsLookup4.DmsDataControl = Nothing
        Me.DmsLookup4.DmsRecordName = "PartsProfile"
        Me.DmsLookup4.IsCompany = False
        Me.DmsLookup4.Location = New System.Drawing.Point(88, 16)
        Me.DmsLookup4.LookupAmc = "0"
        Me.DmsLookup4.LookupData = ""
        Me.DmsLookup4.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup4.LookupItemName = Nothing
        Me.DmsLookup4.Name = "DmsLookup4"
        Me.DmsLookup4.Size = New System.Drawing.Size(136, 24)
        Me.DmsLookup4.Svmc = 0
        Me.DmsLookup4.TabIndex = 21
        Me.DmsLookup4.Value = New String() {"0", "1", "2", "3", "4"}
        Me.DmsLookup4.Vmc = 0
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label13.Location = New System.Drawing.Point(304, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 23)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Cost + %"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label15.Location = New System.Drawing.Point(8, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 23)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Reduced by %"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label17.Location = New System.Drawing.Point(8, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 16)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Price Level"
        '
        'btnAddWorkshopParts
        '
        Me.btnAddWorkshopParts.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddWorkshopParts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddWorkshopParts.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddWorkshopParts.Appearance.Options.UseBackColor = True
        Me.btnAddWorkshopParts.Appearance.Options.UseFont = True
        Me.btnAddWorkshopParts.Appearance.Options.UseForeColor = True
        Me.btnAddWorkshopParts.DefaultButton = False
        Me.btnAddWorkshopParts.DmsDataControl = Nothing
        Me.btnAddWorkshopParts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddWorkshopParts.Location = New System.Drawing.Point(336, 24)
        Me.btnAddWorkshopParts.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddWorkshopParts.Name = "btnAddWorkshopParts"
        Me.btnAddWorkshopParts.Size = New System.Drawing.Size(75, 23)
        Me.btnAddWorkshopParts.TabIndex = 1
        Me.btnAddWorkshopParts.Text = "Add"
        Me.btnAddWorkshopParts.UseVisualStyleBackColor = False
        '
        'tblWorkshopParts
        '
        Me.tblWorkshopParts.AllowManualSort = False
        Me.tblWorkshopParts.AllowMultiSelect = False
        Me.tblWorkshopParts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tblWorkshopParts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblWorkshopParts.Appearance.Options.UseFont = True
        Me.tblWorkshopParts.Backcolor = System.Drawing.Color.Empty
        Me.tblWorkshopParts.CacheResults = False
        Me.tblWorkshopParts.Checked = False
        Me.tblWorkshopParts.Cols = 0
        Me.tblWorkshopParts.ColumnAutoSize = True
        Me.tblWorkshopParts.DmsDataControl = Nothing
        Me.tblWorkshopParts.Location = New System.Drawing.Point(8, 8)
        Me.tblWorkshopParts.Name = "tblWorkshopParts"
        Me.tblWorkshopParts.NoRefresh = False
        Me.tblWorkshopParts.Size = New System.Drawing.Size(296, 420)
        Me.tblWorkshopParts.TabIndex = 0
        Me.tblWorkshopParts.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'DmsLookup10
        '
        Me.DmsLookup10.AllowCreate = False
        Me.DmsLookup10.Amc = 2
        Me.DmsLookup10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup10.Appearance.Options.UseFont = True
        Me.DmsLookup10.CacheResults = True
        Me.DmsLookup10.DefaultValue = "1"
        Me.DmsLookup10.Description = Nothing
        Me.DmsLookup10.DmsDataControl = Nothing
        Me.DmsLookup10.DmsRecordName = "ExtMatrix"
        Me.DmsLookup10.IsCompany = False
        Me.DmsLookup10.Location = New System.Drawing.Point(272, 8)
        Me.DmsLookup10.LookupAmc = "1"
        Me.DmsLookup10.LookupData = ""
        Me.DmsLookup10.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup10.LookupItemName = "PARTS.DISCOUNT.TABLES.DESCRIPTION"
        Me.DmsLookup10.Name = "DmsLookup10"
        Me.DmsLookup10.Size = New System.Drawing.Size(144, 24)
        Me.DmsLookup10.Svmc = 0
        Me.DmsLookup10.TabIndex = 17
        Me.DmsLookup10.Value = Nothing
        Me.DmsLookup10.Vmc = 0
        '
        'dmsLuFranchise
        '
        Me.dmsLuFranchise.AllowCreate = False
        Me.dmsLuFranchise.Amc = 1
        Me.dmsLuFranchise.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsLuFranchise.Appearance.Options.UseFont = True
        Me.dmsLuFranchise.CacheResults = True
        Me.dmsLuFranchise.DefaultValue = "1"
        Me.dmsLuFranchise.Description = Nothing
        Me.dmsLuFranchise.DmsDataControl = Nothing
        Me.dmsLuFranchise.DmsRecordName = "ExtMatrix"
        Me.dmsLuFranchise.IsCompany = False
        Me.dmsLuFranchise.Location = New System.Drawing.Point(72, 8)
        Me.dmsLuFranchise.LookupAmc = "1"
        Me.dmsLuFranchise.LookupData = ""
        Me.dmsLuFranchise.LookupFileName = "PROFILE.TABLES"
        Me.dmsLuFranchise.LookupItemName = "FRANCHISE"
        Me.dmsLuFranchise.Name = "dmsLuFranchise"
        Me.dmsLuFranchise.Size = New System.Drawing.Size(152, 24)
        Me.dmsLuFranchise.Svmc = 0
        Me.dmsLuFranchise.TabIndex = 3
        Me.dmsLuFranchise.Value = Nothing
        Me.dmsLuFranchise.Vmc = 0
        '
        'Label35
        '
        Me.Label35.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label35.Location = New System.Drawing.Point(232, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 16)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Table"
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label34.Location = New System.Drawing.Point(16, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 16)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Franchise"
        '
        'dmsTblMatrix
        '
        Me.dmsTblMatrix.AllowManualSort = False
        Me.dmsTblMatrix.AllowMultiSelect = False
        Me.dmsTblMatrix.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTblMatrix.Appearance.Options.UseFont = True
        Me.dmsTblMatrix.Backcolor = System.Drawing.Color.Empty
        Me.dmsTblMatrix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmsTblMatrix.CacheResults = False
        Me.dmsTblMatrix.Checked = False
        Me.dmsTblMatrix.Cols = 0
        Me.dmsTblMatrix.ColumnAutoSize = True
        Me.dmsTblMatrix.DmsDataControl = Nothing
        Me.dmsTblMatrix.Location = New System.Drawing.Point(16, 40)
        Me.dmsTblMatrix.Name = "dmsTblMatrix"
        Me.dmsTblMatrix.NoRefresh = False
        Me.dmsTblMatrix.Size = New System.Drawing.Size(664, 376)
        Me.dmsTblMatrix.TabIndex = 0
        Me.dmsTblMatrix.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 5
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(368, 48)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "PartsProfile"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(128, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 7
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'txtRetailLess
        '
        Me.txtRetailLess.AIPrompt = ""
        Me.txtRetailLess.Amc = 4
        Me.txtRetailLess.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetailLess.Appearance.Options.UseFont = True
        Me.txtRetailLess.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRetailLess.DmsDataControl = Nothing
        Me.txtRetailLess.HintText = ""
        Me.txtRetailLess.IsModified = False
        Me.txtRetailLess.IsSage = False
        Me.txtRetailLess.Location = New System.Drawing.Point(88, 48)
        Me.txtRetailLess.MultiLine = False
        Me.txtRetailLess.MultiLineSeperator = "ü"
        Me.txtRetailLess.Name = "txtRetailLess"
        Me.txtRetailLess.Password = False
        Me.txtRetailLess.ReadOnly = False
        Me.txtRetailLess.RecordName = "PartsProfile"
        Me.txtRetailLess.SelectionStart = 0
        Me.txtRetailLess.Size = New System.Drawing.Size(136, 24)
        Me.txtRetailLess.Svmc = 0
        Me.txtRetailLess.TabIndex = 6
        Me.txtRetailLess.Type = DorleVo.DmsTextBox.DataType.Number
        Me.txtRetailLess.Vmc = 0
        Me.txtRetailLess.WordWrap = False
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 3
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = True
        Me.DmsLookup2.DefaultValue = "0"
        Me.DmsLookup2.Description = New String() {"Retail", "Price Level 1", "Price Level 2", "Price Level 3", "Price Level 4"}
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "PartsProfile"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(88, 16)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(136, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 5
        Me.DmsLookup2.Value = New String() {"0", "1", "2", "3", "4"}
        Me.DmsLookup2.Vmc = 0
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(304, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 24)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Cost + %"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(264, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 24)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "or"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label5.Location = New System.Drawing.Point(8, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 24)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Reduced by %"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Price Level"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(232, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 16)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Extended Discount Table"
        '
        'DmsLookup6
        '
        Me.DmsLookup6.AllowCreate = True
        Me.DmsLookup6.Amc = 23
        Me.DmsLookup6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup6.Appearance.Options.UseFont = True
        Me.DmsLookup6.CacheResults = True
        Me.DmsLookup6.DefaultValue = Nothing
        Me.DmsLookup6.Description = Nothing
        Me.DmsLookup6.DmsDataControl = Nothing
        Me.DmsLookup6.DmsRecordName = "PartsProfile"
        Me.DmsLookup6.IsCompany = False
        Me.DmsLookup6.Location = New System.Drawing.Point(368, 16)
        Me.DmsLookup6.LookupAmc = "1"
        Me.DmsLookup6.LookupData = ""
        Me.DmsLookup6.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup6.LookupItemName = "PARTS.DISCOUNT.TABLES.DESCRIPTION"
        Me.DmsLookup6.Name = "DmsLookup6"
        Me.DmsLookup6.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup6.Svmc = 0
        Me.DmsLookup6.TabIndex = 16
        Me.DmsLookup6.Value = Nothing
        Me.DmsLookup6.Vmc = 0
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label19.Location = New System.Drawing.Point(264, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 16)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "or"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 13
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(422, 48)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "PartsProfile"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(128, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 15
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 12
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(88, 48)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "PartsProfile"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(136, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 14
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'DmsLookup5
        '
        Me.DmsLookup5.AllowCreate = False
        Me.DmsLookup5.Amc = 11
        Me.DmsLookup5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup5.Appearance.Options.UseFont = True
        Me.DmsLookup5.CacheResults = True
        Me.DmsLookup5.DefaultValue = "0"
        Me.DmsLookup5.Description = New String() {"Retail", "Price Level 1", "Price Level 2", "Price Level 3", "Price Level 4"}
        Me.DmsLookup5.DmsDataControl = Nothing
        Me.DmsLookup5.DmsRecordName = "PartsProfile"
        Me.DmsLookup5.IsCompany = False
        Me.DmsLookup5.Location = New System.Drawing.Point(88, 16)
        Me.DmsLookup5.LookupAmc = "0"
        Me.DmsLookup5.LookupData = ""
        Me.DmsLookup5.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup5.LookupItemName = Nothing
        Me.DmsLookup5.Name = "DmsLookup5"
        Me.DmsLookup5.Size = New System.Drawing.Size(136, 24)
        Me.DmsLookup5.Svmc = 0
        Me.DmsLookup5.TabIndex = 13
        Me.DmsLookup5.Value = New String() {"0", "1", "2", "3", "4"}
        Me.DmsLookup5.Vmc = 0
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label18.Location = New System.Drawing.Point(304, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 23)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Cost + %"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label20.Location = New System.Drawing.Point(8, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 24)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Reduced by %"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label22.Location = New System.Drawing.Point(8, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 23)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Price Level"
        '
        'btnVanReset
        '
        Me.btnVanReset.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnVanReset.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVanReset.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnVanReset.Appearance.Options.UseBackColor = True
        Me.btnVanReset.Appearance.Options.UseFont = True
        Me.btnVanReset.Appearance.Options.UseForeColor = True
        Me.btnVanReset.DefaultButton = False
        Me.btnVanReset.DmsDataControl = Nothing
        Me.btnVanReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVanReset.Location = New System.Drawing.Point(272, 24)
        Me.btnVanReset.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnVanReset.Name = "btnVanReset"
        Me.btnVanReset.Size = New System.Drawing.Size(96, 23)
        Me.btnVanReset.TabIndex = 2
        Me.btnVanReset.Text = "No Van Delivery"
        Me.btnVanReset.UseVisualStyleBackColor = False
        '
        'txtVanNo
        '
        Me.txtVanNo.AllowCreate = False
        Me.txtVanNo.Amc = 20
        Me.txtVanNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVanNo.Appearance.Options.UseFont = True
        Me.txtVanNo.CacheResults = False
        Me.txtVanNo.DefaultValue = Nothing
        Me.txtVanNo.Description = Nothing
        Me.txtVanNo.DmsDataControl = Nothing
        Me.txtVanNo.DmsRecordName = "PartsProfile"
        Me.txtVanNo.IsCompany = False
        Me.txtVanNo.Location = New System.Drawing.Point(160, 24)
        Me.txtVanNo.LookupAmc = "1"
        Me.txtVanNo.LookupData = ""
        Me.txtVanNo.LookupFileName = "PROFILE.TABLES"
        Me.txtVanNo.LookupItemName = "PARTS.VANS."
        Me.txtVanNo.Name = "txtVanNo"
        Me.txtVanNo.Size = New System.Drawing.Size(96, 24)
        Me.txtVanNo.Svmc = 0
        Me.txtVanNo.TabIndex = 1
        Me.txtVanNo.Value = Nothing
        Me.txtVanNo.Vmc = 0
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label11.Location = New System.Drawing.Point(104, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Van No"
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 19
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(160, 16)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        '
        '
        '
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox1.Properties.Caption = "Order Nos Required"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "PartsProfile"
        Me.DmsCheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DmsCheckBox1.Size = New System.Drawing.Size(144, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 6
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label16.Location = New System.Drawing.Point(360, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 16)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Trade Club Code"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 22
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(464, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "PartsProfile"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 8
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'pnlHead
        '
        Me.pnlHead.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHead.Controls.Add(Me.Label25)
        Me.pnlHead.Controls.Add(Me.Label1)
        Me.pnlHead.Controls.Add(Me.DmsLookup1)
        Me.pnlHead.Location = New System.Drawing.Point(0, 0)
        Me.pnlHead.Name = "pnlHead"
        Me.pnlHead.Size = New System.Drawing.Size(1008, 72)
        Me.pnlHead.TabIndex = 11
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label25.Location = New System.Drawing.Point(8, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 24)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Profile"
        '
        'pnlPricing
        '
        Me.pnlPricing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPricing.Controls.Add(Me.Label26)
        Me.pnlPricing.Controls.Add(Me.TabControl1)
        Me.pnlPricing.Location = New System.Drawing.Point(0, 70)
        Me.pnlPricing.Name = "pnlPricing"
        Me.pnlPricing.Size = New System.Drawing.Size(1008, 514)
        Me.pnlPricing.TabIndex = 12
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label26.Location = New System.Drawing.Point(8, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 24)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Pricing"
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(160, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(832, 488)
        Me.TabControl1.TabIndex = 15
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage4, Me.TabPage2, Me.TabPage5, Me.TabPage3, Me.TabPage6})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.pnlStock)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(826, 460)
        Me.TabPage1.Text = "From Stock"
        '
        'pnlStock
        '
        Me.pnlStock.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlStock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStock.Controls.Add(Me.DmsTextBox2)
        Me.pnlStock.Controls.Add(Me.Label3)
        Me.pnlStock.Controls.Add(Me.DmsLookup2)
        Me.pnlStock.Controls.Add(Me.Label5)
        Me.pnlStock.Controls.Add(Me.Label7)
        Me.pnlStock.Controls.Add(Me.Label6)
        Me.pnlStock.Controls.Add(Me.txtRetailLess)
        Me.pnlStock.Controls.Add(Me.Label2)
        Me.pnlStock.Controls.Add(Me.DmsLookup6)
        Me.pnlStock.Location = New System.Drawing.Point(8, 8)
        Me.pnlStock.Name = "pnlStock"
        Me.pnlStock.Size = New System.Drawing.Size(808, 448)
        Me.pnlStock.TabIndex = 4
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.pnlVanDel)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(826, 460)
        Me.TabPage4.Text = "Van Delivery"
        '
        'pnlVanDel
        '
        Me.pnlVanDel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlVanDel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVanDel.Controls.Add(Me.DmsTextBox6)
        Me.pnlVanDel.Controls.Add(Me.Label17)
        Me.pnlVanDel.Controls.Add(Me.DmsLookup4)
        Me.pnlVanDel.Controls.Add(Me.Label15)
        Me.pnlVanDel.Controls.Add(Me.Label14)
        Me.pnlVanDel.Controls.Add(Me.Label13)
        Me.pnlVanDel.Controls.Add(Me.DmsTextBox5)
        Me.pnlVanDel.Controls.Add(Me.Label24)
        Me.pnlVanDel.Controls.Add(Me.DmsLookup8)
        Me.pnlVanDel.Location = New System.Drawing.Point(8, 8)
        Me.pnlVanDel.Name = "pnlVanDel"
        Me.pnlVanDel.Size = New System.Drawing.Size(808, 448)
        Me.pnlVanDel.TabIndex = 7
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.pnlVOR)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(826, 460)
        Me.TabPage2.Text = "VOR"
        '
        'pnlVOR
        '
        Me.pnlVOR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlVOR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVOR.Controls.Add(Me.Label12)
        Me.pnlVOR.Controls.Add(Me.DmsLookup3)
        Me.pnlVOR.Controls.Add(Me.Label10)
        Me.pnlVOR.Controls.Add(Me.DmsTextBox4)
        Me.pnlVOR.Controls.Add(Me.Label9)
        Me.pnlVOR.Controls.Add(Me.Label8)
        Me.pnlVOR.Controls.Add(Me.DmsTextBox3)
        Me.pnlVOR.Controls.Add(Me.Label23)
        Me.pnlVOR.Controls.Add(Me.DmsLookup7)
        Me.pnlVOR.Location = New System.Drawing.Point(8, 8)
        Me.pnlVOR.Name = "pnlVOR"
        Me.pnlVOR.Size = New System.Drawing.Size(808, 448)
        Me.pnlVOR.TabIndex = 6
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.pnlPartsAdd)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(826, 460)
        Me.TabPage5.Text = "Workshop Parts"
        '
        'pnlPartsAdd
        '
        Me.pnlPartsAdd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlPartsAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPartsAdd.Controls.Add(Me.btnAddWorkshopParts)
        Me.pnlPartsAdd.Controls.Add(Me.tblWorkshopParts)
        Me.pnlPartsAdd.Location = New System.Drawing.Point(8, 8)
        Me.pnlPartsAdd.Name = "pnlPartsAdd"
        Me.pnlPartsAdd.Size = New System.Drawing.Size(808, 448)
        Me.pnlPartsAdd.TabIndex = 18
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.pnlWorkshop)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(826, 460)
        Me.TabPage3.Text = "Workshop"
        '
        'pnlWorkshop
        '
        Me.pnlWorkshop.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlWorkshop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlWorkshop.Controls.Add(Me.DmsLookup11)
        Me.pnlWorkshop.Controls.Add(Me.Label4)
        Me.pnlWorkshop.Controls.Add(Me.Label18)
        Me.pnlWorkshop.Controls.Add(Me.DmsTextBox8)
        Me.pnlWorkshop.Controls.Add(Me.Label22)
        Me.pnlWorkshop.Controls.Add(Me.DmsLookup5)
        Me.pnlWorkshop.Controls.Add(Me.Label20)
        Me.pnlWorkshop.Controls.Add(Me.Label19)
        Me.pnlWorkshop.Controls.Add(Me.DmsTextBox7)
        Me.pnlWorkshop.Location = New System.Drawing.Point(8, 8)
        Me.pnlWorkshop.Name = "pnlWorkshop"
        Me.pnlWorkshop.Size = New System.Drawing.Size(808, 448)
        Me.pnlWorkshop.TabIndex = 5
        '
        'DmsLookup11
        '
        Me.DmsLookup11.AllowCreate = True
        Me.DmsLookup11.Amc = 25
        Me.DmsLookup11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup11.Appearance.Options.UseFont = True
        Me.DmsLookup11.CacheResults = True
        Me.DmsLookup11.DefaultValue = Nothing
        Me.DmsLookup11.Description = Nothing
        Me.DmsLookup11.DmsDataControl = Nothing
        Me.DmsLookup11.DmsRecordName = "PartsProfile"
        Me.DmsLookup11.IsCompany = False
        Me.DmsLookup11.Location = New System.Drawing.Point(422, 15)
        Me.DmsLookup11.LookupAmc = "1"
        Me.DmsLookup11.LookupData = ""
        Me.DmsLookup11.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup11.LookupItemName = "PARTS.DISCOUNT.TABLES.DESCRIPTION"
        Me.DmsLookup11.Name = "DmsLookup11"
        Me.DmsLookup11.Size = New System.Drawing.Size(160, 24)
        Me.DmsLookup11.Svmc = 0
        Me.DmsLookup11.TabIndex = 25
        Me.DmsLookup11.Value = Nothing
        Me.DmsLookup11.Vmc = 0
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.Location = New System.Drawing.Point(264, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 16)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Extended Discount Table"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.pnlExtMatrix)
        Me.TabPage6.Controls.Add(Me.DmsButton1)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(826, 460)
        Me.TabPage6.Text = "Extended Discount"
        '
        'pnlExtMatrix
        '
        Me.pnlExtMatrix.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlExtMatrix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlExtMatrix.Controls.Add(Me.Label34)
        Me.pnlExtMatrix.Controls.Add(Me.dmsLuFranchise)
        Me.pnlExtMatrix.Controls.Add(Me.Label35)
        Me.pnlExtMatrix.Controls.Add(Me.DmsLookup10)
        Me.pnlExtMatrix.Controls.Add(Me.dmsTblMatrix)
        Me.pnlExtMatrix.Location = New System.Drawing.Point(8, 8)
        Me.pnlExtMatrix.Name = "pnlExtMatrix"
        Me.pnlExtMatrix.Size = New System.Drawing.Size(808, 448)
        Me.pnlExtMatrix.TabIndex = 9
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseBorderColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.DmsButton1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton1.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = True
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(736, 424)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 4
        Me.DmsButton1.Text = "Print"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'pnlDelivery
        '
        Me.pnlDelivery.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDelivery.Controls.Add(Me.Label28)
        Me.pnlDelivery.Controls.Add(Me.Label11)
        Me.pnlDelivery.Controls.Add(Me.txtVanNo)
        Me.pnlDelivery.Controls.Add(Me.btnVanReset)
        Me.pnlDelivery.Location = New System.Drawing.Point(0, 583)
        Me.pnlDelivery.Name = "pnlDelivery"
        Me.pnlDelivery.Size = New System.Drawing.Size(1008, 64)
        Me.pnlDelivery.TabIndex = 13
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label28.Location = New System.Drawing.Point(8, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 24)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "Delivery"
        '
        'pnlMisc
        '
        Me.pnlMisc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMisc.Controls.Add(Me.DmsCheckBox3)
        Me.pnlMisc.Controls.Add(Me.DmsCheckBox2)
        Me.pnlMisc.Controls.Add(Me.Label29)
        Me.pnlMisc.Controls.Add(Me.DmsCheckBox1)
        Me.pnlMisc.Controls.Add(Me.Label16)
        Me.pnlMisc.Controls.Add(Me.DmsTextBox1)
        Me.pnlMisc.Location = New System.Drawing.Point(0, 646)
        Me.pnlMisc.Name = "pnlMisc"
        Me.pnlMisc.Size = New System.Drawing.Size(1008, 56)
        Me.pnlMisc.TabIndex = 14
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 30
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(563, 15)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        '
        '
        '
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox3.Properties.Caption = "VAT Free (eg Motability)"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "PartsProfile"
        Me.DmsCheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DmsCheckBox3.Size = New System.Drawing.Size(144, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 10
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 29
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(797, 16)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        '
        '
        '
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox2.Properties.Caption = "Do not print discount"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "PartsProfile"
        Me.DmsCheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DmsCheckBox2.Size = New System.Drawing.Size(144, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 9
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label29.Location = New System.Drawing.Point(8, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 24)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Misc"
        '
        'frmCustomerProfileParts
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1752, 770)
        Me.Controls.Add(Me.pnlMisc)
        Me.Controls.Add(Me.pnlDelivery)
        Me.Controls.Add(Me.pnlPricing)
        Me.Controls.Add(Me.pnlHead)
        Me.IconOptions.Icon = CType(resources.GetObject("frmCustomerProfileParts.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCustomerProfileParts.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmCustomerProfileParts"
        Me.Text = "Parts Profile [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.pnlHead, 0)
        Me.Controls.SetChildIndex(Me.pnlPricing, 0)
        Me.Controls.SetChildIndex(Me.pnlDelivery, 0)
        Me.Controls.SetChildIndex(Me.pnlMisc, 0)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHead.ResumeLayout(False)
        Me.pnlPricing.ResumeLayout(False)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.pnlStock.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.pnlVanDel.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.pnlVOR.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.pnlPartsAdd.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.pnlWorkshop.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.pnlExtMatrix.ResumeLayout(False)
        Me.pnlDelivery.ResumeLayout(False)
        Me.pnlMisc.ResumeLayout(False)
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
