<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJobSetup
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents ddlVhcTemplate As DorleVo.DmsLookup
    Friend WithEvents lblVhcTemplate As DorleVo.DmsLabel
    Friend WithEvents btnClearTemplate As DorleVo.DmsButton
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rptJobTimes As DorleVo.DmsReport
    Friend WithEvents btnAddTime As DorleVo.DmsButton
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents grpMot As System.Windows.Forms.GroupBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents txtColorList As DorleVo.DmsLookup
    Friend WithEvents txtColor As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsItemList1 As DorleVo.DmsItemList
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJobSetup))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnClearTemplate = New DorleVo.DmsButton()
        Me.ddlVhcTemplate = New DorleVo.DmsLookup()
        Me.lblVhcTemplate = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsItemList1 = New DorleVo.DmsItemList()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.grpMot = New System.Windows.Forms.GroupBox()
        Me.txtColor = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.txtColorList = New DorleVo.DmsLookup()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.btnUpdate = New DorleVo.DmsButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rptJobTimes = New DorleVo.DmsReport()
        Me.btnAddTime = New DorleVo.DmsButton()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.GroupBox1.SuspendLayout()
        Me.grpMot.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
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
        Me.GroupBox1.Controls.Add(Me.btnClearTemplate)
        Me.GroupBox1.Controls.Add(Me.ddlVhcTemplate)
        Me.GroupBox1.Controls.Add(Me.lblVhcTemplate)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox1.Controls.Add(Me.DmsItemList1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.grpMot)
        Me.GroupBox1.Controls.Add(Me.DmsLookup2)
        Me.GroupBox1.Controls.Add(Me.DmsLookup1)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(792, 318)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Job Details"
        '
        'btnClearTemplate
        '
        Me.btnClearTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearTemplate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClearTemplate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearTemplate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClearTemplate.Appearance.Options.UseBackColor = True
        Me.btnClearTemplate.Appearance.Options.UseFont = True
        Me.btnClearTemplate.Appearance.Options.UseForeColor = True
        Me.btnClearTemplate.DefaultButton = False
        Me.btnClearTemplate.DmsDataControl = Nothing
        Me.btnClearTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearTemplate.Location = New System.Drawing.Point(541, 289)
        Me.btnClearTemplate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClearTemplate.Name = "btnClearTemplate"
        Me.btnClearTemplate.Size = New System.Drawing.Size(107, 23)
        Me.btnClearTemplate.TabIndex = 16
        Me.btnClearTemplate.Text = "Clear Template"
        Me.btnClearTemplate.UseVisualStyleBackColor = False
        '
        'ddlVhcTemplate
        '
        Me.ddlVhcTemplate.AllowCreate = False
        Me.ddlVhcTemplate.Amc = 1
        Me.ddlVhcTemplate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlVhcTemplate.Appearance.Options.UseFont = True
        Me.ddlVhcTemplate.CacheResults = False
        Me.ddlVhcTemplate.DefaultValue = "0"
        Me.ddlVhcTemplate.Description = Nothing
        Me.ddlVhcTemplate.DmsDataControl = Nothing
        Me.ddlVhcTemplate.DmsRecordName = "template"
        Me.ddlVhcTemplate.IsCompany = False
        Me.ddlVhcTemplate.Location = New System.Drawing.Point(541, 264)
        Me.ddlVhcTemplate.LookupAmc = "1"
        Me.ddlVhcTemplate.LookupData = ""
        Me.ddlVhcTemplate.LookupFileName = "PROFILE.TABLES"
        Me.ddlVhcTemplate.LookupItemName = "VHC.TEMPLATES"
        Me.ddlVhcTemplate.Name = "ddlVhcTemplate"
        Me.ddlVhcTemplate.Size = New System.Drawing.Size(219, 24)
        Me.ddlVhcTemplate.Svmc = 0
        Me.ddlVhcTemplate.TabIndex = 15
        Me.ddlVhcTemplate.Value = Nothing
        Me.ddlVhcTemplate.Vmc = 0
        '
        'lblVhcTemplate
        '
        Me.lblVhcTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVhcTemplate.ImageAlign = Nothing
        Me.lblVhcTemplate.Location = New System.Drawing.Point(468, 264)
        Me.lblVhcTemplate.Name = "lblVhcTemplate"
        Me.lblVhcTemplate.Size = New System.Drawing.Size(67, 13)
        Me.lblVhcTemplate.TabIndex = 14
        Me.lblVhcTemplate.Text = "VHC Template"
        Me.lblVhcTemplate.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 12
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(152, 264)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Job"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 13
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsItemList1
        '
        Me.DmsItemList1.Amc = 12
        Me.DmsItemList1.DisplayId = False
        Me.DmsItemList1.DmsDataControl = Nothing
        Me.DmsItemList1.DmsRecordName = "Job"
        Me.DmsItemList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsItemList1.Location = New System.Drawing.Point(216, 264)
        Me.DmsItemList1.LookupAmc = 1
        Me.DmsItemList1.LookupFileName = "NOMINAL.CODE"
        Me.DmsItemList1.Name = "DmsItemList1"
        Me.DmsItemList1.Prefix = Nothing
        Me.DmsItemList1.Selection = DorleVo.DmsItemList.SelectionList.Combo
        Me.DmsItemList1.Size = New System.Drawing.Size(224, 24)
        Me.DmsItemList1.Sorted = True
        Me.DmsItemList1.Svmc = 0
        Me.DmsItemList1.TabIndex = 12
        Me.DmsItemList1.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 264)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Nominal Code"
        Me.Label8.TextAlign = Nothing
        '
        'grpMot
        '
        Me.grpMot.Controls.Add(Me.txtColor)
        Me.grpMot.Controls.Add(Me.Label7)
        Me.grpMot.Controls.Add(Me.DmsTextBox4)
        Me.grpMot.Controls.Add(Me.Label6)
        Me.grpMot.Controls.Add(Me.txtColorList)
        Me.grpMot.Location = New System.Drawing.Point(392, 192)
        Me.grpMot.Name = "grpMot"
        Me.grpMot.Size = New System.Drawing.Size(392, 56)
        Me.grpMot.TabIndex = 10
        Me.grpMot.TabStop = False
        Me.grpMot.Text = "Bay Diary Setup"
        '
        'txtColor
        '
        Me.txtColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtColor.ImageAlign = Nothing
        Me.txtColor.Location = New System.Drawing.Point(232, 24)
        Me.txtColor.Name = "txtColor"
        Me.txtColor.Size = New System.Drawing.Size(0, 13)
        Me.txtColor.TabIndex = 10
        Me.txtColor.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(160, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Colour Code"
        Me.Label7.TextAlign = Nothing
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
        Me.DmsTextBox4.Location = New System.Drawing.Point(104, 24)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Job"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 7
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(8, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Short Diary Code"
        Me.Label6.TextAlign = Nothing
        '
        'txtColorList
        '
        Me.txtColorList.AllowCreate = False
        Me.txtColorList.Amc = 11
        Me.txtColorList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColorList.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtColorList.Appearance.Options.UseFont = True
        Me.txtColorList.Appearance.Options.UseForeColor = True
        Me.txtColorList.CacheResults = False
        Me.txtColorList.DefaultValue = "1"
        Me.txtColorList.Description = New String(0) {}
        Me.txtColorList.DmsDataControl = Nothing
        Me.txtColorList.DmsRecordName = "Job"
        Me.txtColorList.IsCompany = False
        Me.txtColorList.Location = New System.Drawing.Point(264, 24)
        Me.txtColorList.LookupAmc = "0"
        Me.txtColorList.LookupData = ""
        Me.txtColorList.LookupFileName = "PROFILE.TABLES"
        Me.txtColorList.LookupItemName = Nothing
        Me.txtColorList.Name = "txtColorList"
        Me.txtColorList.Size = New System.Drawing.Size(120, 24)
        Me.txtColorList.Svmc = 0
        Me.txtColorList.TabIndex = 9
        Me.txtColorList.Value = New String(0) {}
        Me.txtColorList.Vmc = 0
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 6
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = False
        Me.DmsLookup2.DefaultValue = "3"
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Job"
        Me.DmsLookup2.IsCompany = True
        Me.DmsLookup2.Location = New System.Drawing.Point(152, 232)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PARAMETERS"
        Me.DmsLookup2.LookupItemName = "VAT.RATES"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(200, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 9
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 4
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = "3"
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Job"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(152, 200)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "JOB.TYPES"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(112, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 8
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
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
        Me.DmsTextBox3.Location = New System.Drawing.Point(152, 128)
        Me.DmsTextBox3.MultiLine = True
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Job"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(608, 56)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 7
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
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
        Me.DmsTextBox2.Location = New System.Drawing.Point(152, 96)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Job"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(280, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 6
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(152, 24)
        Me.DmsTextBox1.MultiLine = True
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Job"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(608, 56)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 5
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "VAT Code"
        Me.Label5.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Job Type"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Additional Job Card Notes"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Screen Text"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Invoice Text"
        Me.Label1.TextAlign = Nothing
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdate.Appearance.Options.UseBackColor = True
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.DefaultButton = False
        Me.btnUpdate.DmsDataControl = Nothing
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(720, 496)
        Me.btnUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.rptJobTimes)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 340)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(648, 180)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Standard Times/Prices"
        '
        'rptJobTimes
        '
        Me.rptJobTimes.AllowColumnMove = False
        Me.rptJobTimes.AllowSort = True
        Me.rptJobTimes.AllowUpdate = False
        Me.rptJobTimes.AllowUpdateOnBlur = False
        Me.rptJobTimes.AlternatingRows = False
        Me.rptJobTimes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptJobTimes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptJobTimes.Appearance.Options.UseFont = True
        Me.rptJobTimes.AutoFilter = True
        Me.rptJobTimes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptJobTimes.CacheResults = False
        Me.rptJobTimes.CaptionHeight = 17
        Me.rptJobTimes.CollapseColor = System.Drawing.Color.Black
        Me.rptJobTimes.ComboBoxSource = Nothing
        Me.rptJobTimes.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptJobTimes.DataMember = ""
        Me.rptJobTimes.DataSource = Nothing
        Me.rptJobTimes.DataView = Nothing
        Me.rptJobTimes.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.rptJobTimes.DmsDataControl = clsDmsData1
        Me.rptJobTimes.ExpandColor = System.Drawing.Color.Black
        Me.rptJobTimes.ExportInProgress = False
        Me.rptJobTimes.FetchRowStyles = True
        Me.rptJobTimes.FilterBar = False
        Me.rptJobTimes.GroupBar = False
        Me.rptJobTimes.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptJobTimes.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupSummary
        Me.rptJobTimes.Heading = "Report"
        Me.rptJobTimes.Location = New System.Drawing.Point(0, 41)
        Me.rptJobTimes.LookupDataSource = Nothing
        Me.rptJobTimes.MainViewStyle = DorleVo.DmsReport.ViewStyles.TableView
        Me.rptJobTimes.MarqueeStyle = Nothing
        Me.rptJobTimes.MultiSelect = False
        Me.rptJobTimes.Name = "rptJobTimes"
        Me.rptJobTimes.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptJobTimes.ScrollTrack = False
        Me.rptJobTimes.ShowSelectedCell = True
        Me.rptJobTimes.Size = New System.Drawing.Size(640, 131)
        Me.rptJobTimes.SourceDataView = Nothing
        Me.rptJobTimes.TabIndex = 0
        Me.rptJobTimes.ToolTipController = Nothing
        Me.rptJobTimes.WrapCellPointer = True
        '
        'btnAddTime
        '
        Me.btnAddTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddTime.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddTime.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddTime.Appearance.Options.UseBackColor = True
        Me.btnAddTime.Appearance.Options.UseFont = True
        Me.btnAddTime.Appearance.Options.UseForeColor = True
        Me.btnAddTime.DefaultButton = False
        Me.btnAddTime.DmsDataControl = Nothing
        Me.btnAddTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddTime.Location = New System.Drawing.Point(662, 340)
        Me.btnAddTime.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddTime.Name = "btnAddTime"
        Me.btnAddTime.Size = New System.Drawing.Size(75, 23)
        Me.btnAddTime.TabIndex = 4
        Me.btnAddTime.Text = "New Time"
        Me.btnAddTime.UseVisualStyleBackColor = False
        '
        'frmJobSetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(808, 558)
        Me.Controls.Add(Me.btnAddTime)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmJobSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmJobSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmJobSetup"
        Me.Text = "Job Setup [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.btnUpdate, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.btnAddTime, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpMot.ResumeLayout(False)
        Me.grpMot.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
