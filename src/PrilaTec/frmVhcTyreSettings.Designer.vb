<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVhcTyreSettings
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVhcTyreSettings))
        Me.tbcTyreTabs = New DorleVo.NavTabControl()
        Me.tpDepthRules = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tblRules = New DorleVo.DmsTable()
        Me.lblFrom = New System.Windows.Forms.Label()
        Me.txtDepthMin = New DorleVo.DmsTextBox()
        Me.lblTo = New DorleVo.DmsLabel()
        Me.txtDepthMax = New DorleVo.DmsTextBox()
        Me.lblStep = New DorleVo.DmsLabel()
        Me.txtStep = New DorleVo.DmsTextBox()
        Me.lblGreen = New DorleVo.DmsLabel()
        Me.txtGreen = New DorleVo.DmsTextBox()
        Me.txtAmber = New DorleVo.DmsTextBox()
        Me.lblAmber = New DorleVo.DmsLabel()
        Me.txtRed = New DorleVo.DmsTextBox()
        Me.lblRed = New DorleVo.DmsLabel()
        Me.btnClear = New DorleVo.DmsButton()
        Me.btnGenRules = New DorleVo.DmsButton()
        Me.DmsTable1 = New DorleVo.DmsTable()
        Me.gbBrands = New System.Windows.Forms.GroupBox()
        Me.gbSizes = New System.Windows.Forms.GroupBox()
        Me.gbTyreBrands = New System.Windows.Forms.GroupBox()
        Me.gbSpeed = New System.Windows.Forms.GroupBox()
        Me.gbLoad = New System.Windows.Forms.GroupBox()
        Me.ddlBrands = New DorleVo.DmsLookup()
        Me.ddlSizes = New DorleVo.DmsLookup()
        Me.ddlSpeed = New DorleVo.DmsLookup()
        Me.ddlLoad = New DorleVo.DmsLookup()
        Me.tblBrands = New DorleVo.DmsTable()
        Me.btnAddBrand = New DorleVo.DmsButton()
        Me.btnRemoveBrand = New DorleVo.DmsButton()
        Me.btnRemoveSize = New DorleVo.DmsButton()
        Me.btnAddSize = New DorleVo.DmsButton()
        Me.tblSizes = New DorleVo.DmsTable()
        Me.btnRemoveSpeed = New DorleVo.DmsButton()
        Me.btnAddSpeed = New DorleVo.DmsButton()
        Me.tblSpeed = New DorleVo.DmsTable()
        Me.btnRemoveLoad = New DorleVo.DmsButton()
        Me.btnAddLoad = New DorleVo.DmsButton()
        Me.tblLoad = New DorleVo.DmsTable()
        Me.btnSave = New DorleVo.DmsButton()
        CType(Me.tbcTyreTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcTyreTabs.SuspendLayout()
        Me.tpDepthRules.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbBrands.SuspendLayout()
        Me.gbSizes.SuspendLayout()
        Me.gbSpeed.SuspendLayout()
        Me.gbLoad.SuspendLayout()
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
        'tbcTyreTabs
        '
        Me.tbcTyreTabs.Location = New System.Drawing.Point(12, 12)
        Me.tbcTyreTabs.Name = "tbcTyreTabs"
        Me.tbcTyreTabs.SelectedTabPage = Me.tpDepthRules
        Me.tbcTyreTabs.Size = New System.Drawing.Size(830, 495)
        Me.tbcTyreTabs.TabIndex = 2
        Me.tbcTyreTabs.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpDepthRules, Me.XtraTabPage2})
        '
        'tpDepthRules
        '
        Me.tpDepthRules.Controls.Add(Me.tblRules)
        Me.tpDepthRules.Controls.Add(Me.GroupBox1)
        Me.tpDepthRules.Name = "tpDepthRules"
        Me.tpDepthRules.Size = New System.Drawing.Size(824, 467)
        Me.tpDepthRules.Text = "Depth Rules"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.gbLoad)
        Me.XtraTabPage2.Controls.Add(Me.gbSpeed)
        Me.XtraTabPage2.Controls.Add(Me.gbSizes)
        Me.XtraTabPage2.Controls.Add(Me.gbBrands)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(824, 467)
        Me.XtraTabPage2.Text = "Tyre Params"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnGenRules)
        Me.GroupBox1.Controls.Add(Me.btnClear)
        Me.GroupBox1.Controls.Add(Me.txtRed)
        Me.GroupBox1.Controls.Add(Me.lblRed)
        Me.GroupBox1.Controls.Add(Me.txtAmber)
        Me.GroupBox1.Controls.Add(Me.lblAmber)
        Me.GroupBox1.Controls.Add(Me.txtGreen)
        Me.GroupBox1.Controls.Add(Me.lblGreen)
        Me.GroupBox1.Controls.Add(Me.txtStep)
        Me.GroupBox1.Controls.Add(Me.lblStep)
        Me.GroupBox1.Controls.Add(Me.txtDepthMax)
        Me.GroupBox1.Controls.Add(Me.lblTo)
        Me.GroupBox1.Controls.Add(Me.txtDepthMin)
        Me.GroupBox1.Controls.Add(Me.lblFrom)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(238, 461)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Build Depth Rules"
        '
        'tblRules
        '
        Me.tblRules.AllowManualSort = False
        Me.tblRules.AllowMultiSelect = False
        Me.tblRules.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblRules.Appearance.Options.UseFont = True
        Me.tblRules.Backcolor = System.Drawing.Color.Empty
        Me.tblRules.Checked = False
        Me.tblRules.Cols = 0
        Me.tblRules.ColumnAutoSize = True
        Me.tblRules.DmsDataControl = Nothing
        Me.tblRules.Location = New System.Drawing.Point(258, 10)
        Me.tblRules.Name = "tblRules"
        Me.tblRules.NoRefresh = False
        Me.tblRules.Size = New System.Drawing.Size(560, 454)
        Me.tblRules.TabIndex = 1
        Me.tblRules.TableStyle = DorleVo.DmsTable.Style.Excel
        '
        'lblFrom
        '
        Me.lblFrom.AutoSize = True
        Me.lblFrom.Location = New System.Drawing.Point(6, 45)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(31, 13)
        Me.lblFrom.TabIndex = 0
        Me.lblFrom.Text = "From"
        '
        'txtDepthMin
        '
        Me.txtDepthMin.AIPrompt = ""
        Me.txtDepthMin.Amc = CType(1, Short)
        Me.txtDepthMin.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDepthMin.DmsDataControl = Nothing
        Me.txtDepthMin.HintText = ""
        Me.txtDepthMin.IsModified = False
        Me.txtDepthMin.IsSage = False
        Me.txtDepthMin.Location = New System.Drawing.Point(43, 40)
        Me.txtDepthMin.MultiLine = False
        Me.txtDepthMin.MultiLineSeperator = "ü"
        Me.txtDepthMin.Name = "txtDepthMin"
        Me.txtDepthMin.Password = False
        Me.txtDepthMin.ReadOnly = False
        Me.txtDepthMin.RecordName = "Depth"
        Me.txtDepthMin.SelectionStart = CType(0, Object)
        Me.txtDepthMin.Size = New System.Drawing.Size(39, 26)
        Me.txtDepthMin.Svmc = CType(0, Short)
        Me.txtDepthMin.TabIndex = 1
        Me.txtDepthMin.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.txtDepthMin.Vmc = CType(0, Short)
        Me.txtDepthMin.WordWrap = False
        '
        'lblTo
        '
        Me.lblTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTo.ImageAlign = Nothing
        Me.lblTo.Location = New System.Drawing.Point(88, 45)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(12, 13)
        Me.lblTo.TabIndex = 2
        Me.lblTo.Text = "To"
        Me.lblTo.TextAlign = Nothing
        '
        'txtDepthMax
        '
        Me.txtDepthMax.AIPrompt = ""
        Me.txtDepthMax.Amc = CType(2, Short)
        Me.txtDepthMax.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDepthMax.DmsDataControl = Nothing
        Me.txtDepthMax.HintText = ""
        Me.txtDepthMax.IsModified = False
        Me.txtDepthMax.IsSage = False
        Me.txtDepthMax.Location = New System.Drawing.Point(106, 40)
        Me.txtDepthMax.MultiLine = False
        Me.txtDepthMax.MultiLineSeperator = "ü"
        Me.txtDepthMax.Name = "txtDepthMax"
        Me.txtDepthMax.Password = False
        Me.txtDepthMax.ReadOnly = False
        Me.txtDepthMax.RecordName = "Depth"
        Me.txtDepthMax.SelectionStart = CType(0, Object)
        Me.txtDepthMax.Size = New System.Drawing.Size(39, 26)
        Me.txtDepthMax.Svmc = CType(0, Short)
        Me.txtDepthMax.TabIndex = 3
        Me.txtDepthMax.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.txtDepthMax.Vmc = CType(0, Short)
        Me.txtDepthMax.WordWrap = False
        '
        'lblStep
        '
        Me.lblStep.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStep.ImageAlign = Nothing
        Me.lblStep.Location = New System.Drawing.Point(15, 81)
        Me.lblStep.Name = "lblStep"
        Me.lblStep.Size = New System.Drawing.Size(22, 13)
        Me.lblStep.TabIndex = 4
        Me.lblStep.Text = "Step"
        Me.lblStep.TextAlign = Nothing
        '
        'txtStep
        '
        Me.txtStep.AIPrompt = ""
        Me.txtStep.Amc = CType(3, Short)
        Me.txtStep.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtStep.DmsDataControl = Nothing
        Me.txtStep.HintText = ""
        Me.txtStep.IsModified = False
        Me.txtStep.IsSage = False
        Me.txtStep.Location = New System.Drawing.Point(43, 76)
        Me.txtStep.MultiLine = False
        Me.txtStep.MultiLineSeperator = "ü"
        Me.txtStep.Name = "txtStep"
        Me.txtStep.Password = False
        Me.txtStep.ReadOnly = False
        Me.txtStep.RecordName = "Depth"
        Me.txtStep.SelectionStart = CType(0, Object)
        Me.txtStep.Size = New System.Drawing.Size(39, 26)
        Me.txtStep.Svmc = CType(0, Short)
        Me.txtStep.TabIndex = 5
        Me.txtStep.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.txtStep.Vmc = CType(0, Short)
        Me.txtStep.WordWrap = False
        '
        'lblGreen
        '
        Me.lblGreen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGreen.ImageAlign = Nothing
        Me.lblGreen.Location = New System.Drawing.Point(9, 117)
        Me.lblGreen.Name = "lblGreen"
        Me.lblGreen.Size = New System.Drawing.Size(40, 13)
        Me.lblGreen.TabIndex = 6
        Me.lblGreen.Text = "Green ≥"
        Me.lblGreen.TextAlign = Nothing
        '
        'txtGreen
        '
        Me.txtGreen.AIPrompt = ""
        Me.txtGreen.Amc = CType(4, Short)
        Me.txtGreen.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtGreen.DmsDataControl = Nothing
        Me.txtGreen.HintText = ""
        Me.txtGreen.IsModified = False
        Me.txtGreen.IsSage = False
        Me.txtGreen.Location = New System.Drawing.Point(55, 112)
        Me.txtGreen.MultiLine = False
        Me.txtGreen.MultiLineSeperator = "ü"
        Me.txtGreen.Name = "txtGreen"
        Me.txtGreen.Password = False
        Me.txtGreen.ReadOnly = False
        Me.txtGreen.RecordName = "Depth"
        Me.txtGreen.SelectionStart = CType(0, Object)
        Me.txtGreen.Size = New System.Drawing.Size(39, 26)
        Me.txtGreen.Svmc = CType(0, Short)
        Me.txtGreen.TabIndex = 7
        Me.txtGreen.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.txtGreen.Vmc = CType(0, Short)
        Me.txtGreen.WordWrap = False
        '
        'txtAmber
        '
        Me.txtAmber.AIPrompt = ""
        Me.txtAmber.Amc = CType(5, Short)
        Me.txtAmber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAmber.DmsDataControl = Nothing
        Me.txtAmber.HintText = ""
        Me.txtAmber.IsModified = False
        Me.txtAmber.IsSage = False
        Me.txtAmber.Location = New System.Drawing.Point(55, 144)
        Me.txtAmber.MultiLine = False
        Me.txtAmber.MultiLineSeperator = "ü"
        Me.txtAmber.Name = "txtAmber"
        Me.txtAmber.Password = False
        Me.txtAmber.ReadOnly = False
        Me.txtAmber.RecordName = "Depth"
        Me.txtAmber.SelectionStart = CType(0, Object)
        Me.txtAmber.Size = New System.Drawing.Size(39, 26)
        Me.txtAmber.Svmc = CType(0, Short)
        Me.txtAmber.TabIndex = 9
        Me.txtAmber.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.txtAmber.Vmc = CType(0, Short)
        Me.txtAmber.WordWrap = False
        '
        'lblAmber
        '
        Me.lblAmber.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAmber.ImageAlign = Nothing
        Me.lblAmber.Location = New System.Drawing.Point(7, 149)
        Me.lblAmber.Name = "lblAmber"
        Me.lblAmber.Size = New System.Drawing.Size(42, 13)
        Me.lblAmber.TabIndex = 8
        Me.lblAmber.Text = "Amber ≥"
        Me.lblAmber.TextAlign = Nothing
        '
        'txtRed
        '
        Me.txtRed.AIPrompt = ""
        Me.txtRed.Amc = CType(5, Short)
        Me.txtRed.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRed.DmsDataControl = Nothing
        Me.txtRed.HintText = ""
        Me.txtRed.IsModified = False
        Me.txtRed.IsSage = False
        Me.txtRed.Location = New System.Drawing.Point(55, 176)
        Me.txtRed.MultiLine = False
        Me.txtRed.MultiLineSeperator = "ü"
        Me.txtRed.Name = "txtRed"
        Me.txtRed.Password = False
        Me.txtRed.ReadOnly = False
        Me.txtRed.RecordName = "Depth"
        Me.txtRed.SelectionStart = CType(0, Object)
        Me.txtRed.Size = New System.Drawing.Size(39, 26)
        Me.txtRed.Svmc = CType(0, Short)
        Me.txtRed.TabIndex = 11
        Me.txtRed.Type = DorleVo.DmsTextBox.DataType.IntegerNumber
        Me.txtRed.Vmc = CType(0, Short)
        Me.txtRed.WordWrap = False
        '
        'lblRed
        '
        Me.lblRed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRed.ImageAlign = Nothing
        Me.lblRed.Location = New System.Drawing.Point(19, 181)
        Me.lblRed.Name = "lblRed"
        Me.lblRed.Size = New System.Drawing.Size(30, 13)
        Me.lblRed.TabIndex = 10
        Me.lblRed.Text = "Red <"
        Me.lblRed.TextAlign = Nothing
        '
        'btnClear
        '
        Me.btnClear.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClear.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnClear.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClear.Appearance.Options.UseBackColor = True
        Me.btnClear.Appearance.Options.UseBorderColor = True
        Me.btnClear.Appearance.Options.UseForeColor = True
        Me.btnClear.Appearance.Options.UseTextOptions = True
        Me.btnClear.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnClear.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnClear.AppearanceHovered.Options.UseBackColor = True
        Me.btnClear.AppearanceHovered.Options.UseForeColor = True
        Me.btnClear.DefaultButton = False
        Me.btnClear.DmsDataControl = Nothing
        Me.btnClear.Location = New System.Drawing.Point(9, 218)
        Me.btnClear.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClear.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 12
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = False
        '
        'btnGenRules
        '
        Me.btnGenRules.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnGenRules.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnGenRules.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnGenRules.Appearance.Options.UseBackColor = True
        Me.btnGenRules.Appearance.Options.UseBorderColor = True
        Me.btnGenRules.Appearance.Options.UseForeColor = True
        Me.btnGenRules.Appearance.Options.UseTextOptions = True
        Me.btnGenRules.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnGenRules.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnGenRules.AppearanceHovered.Options.UseBackColor = True
        Me.btnGenRules.AppearanceHovered.Options.UseForeColor = True
        Me.btnGenRules.DefaultButton = False
        Me.btnGenRules.DmsDataControl = Nothing
        Me.btnGenRules.Location = New System.Drawing.Point(9, 247)
        Me.btnGenRules.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnGenRules.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGenRules.Name = "btnGenRules"
        Me.btnGenRules.Size = New System.Drawing.Size(102, 23)
        Me.btnGenRules.TabIndex = 13
        Me.btnGenRules.Text = "Generate Rules"
        Me.btnGenRules.UseVisualStyleBackColor = False
        '
        'DmsTable1
        '
        Me.DmsTable1.AllowManualSort = False
        Me.DmsTable1.AllowMultiSelect = False
        Me.DmsTable1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTable1.Appearance.Options.UseFont = True
        Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable1.Checked = False
        Me.DmsTable1.Cols = 0
        Me.DmsTable1.ColumnAutoSize = True
        Me.DmsTable1.DmsDataControl = Nothing
        Me.DmsTable1.Location = New System.Drawing.Point(205, 10)
        Me.DmsTable1.Name = "DmsTable1"
        Me.DmsTable1.NoRefresh = False
        Me.DmsTable1.Size = New System.Drawing.Size(510, 440)
        Me.DmsTable1.TabIndex = 1
        Me.DmsTable1.TableStyle = DorleVo.DmsTable.Style.Excel
        '
        'gbBrands
        '
        Me.gbBrands.Controls.Add(Me.btnRemoveBrand)
        Me.gbBrands.Controls.Add(Me.btnAddBrand)
        Me.gbBrands.Controls.Add(Me.tblBrands)
        Me.gbBrands.Controls.Add(Me.ddlBrands)
        Me.gbBrands.Location = New System.Drawing.Point(3, 3)
        Me.gbBrands.Name = "gbBrands"
        Me.gbBrands.Size = New System.Drawing.Size(200, 461)
        Me.gbBrands.TabIndex = 0
        Me.gbBrands.TabStop = False
        Me.gbBrands.Text = "Brands"
        '
        'gbSizes
        '
        Me.gbSizes.Controls.Add(Me.tblSizes)
        Me.gbSizes.Controls.Add(Me.btnRemoveSize)
        Me.gbSizes.Controls.Add(Me.btnAddSize)
        Me.gbSizes.Controls.Add(Me.ddlSizes)
        Me.gbSizes.Location = New System.Drawing.Point(209, 3)
        Me.gbSizes.Name = "gbSizes"
        Me.gbSizes.Size = New System.Drawing.Size(200, 461)
        Me.gbSizes.TabIndex = 1
        Me.gbSizes.TabStop = False
        Me.gbSizes.Text = "Sizes"
        '
        'gbTyreBrands
        '
        Me.gbTyreBrands.Location = New System.Drawing.Point(3, 3)
        Me.gbTyreBrands.Name = "gbTyreBrands"
        Me.gbTyreBrands.Size = New System.Drawing.Size(200, 461)
        Me.gbTyreBrands.TabIndex = 0
        Me.gbTyreBrands.TabStop = False
        Me.gbTyreBrands.Text = "Tyre Brands"
        '
        'gbSpeed
        '
        Me.gbSpeed.Controls.Add(Me.tblSpeed)
        Me.gbSpeed.Controls.Add(Me.btnRemoveSpeed)
        Me.gbSpeed.Controls.Add(Me.btnAddSpeed)
        Me.gbSpeed.Controls.Add(Me.ddlSpeed)
        Me.gbSpeed.Location = New System.Drawing.Point(415, 3)
        Me.gbSpeed.Name = "gbSpeed"
        Me.gbSpeed.Size = New System.Drawing.Size(200, 461)
        Me.gbSpeed.TabIndex = 2
        Me.gbSpeed.TabStop = False
        Me.gbSpeed.Text = "Speed Ratings"
        '
        'gbLoad
        '
        Me.gbLoad.Controls.Add(Me.tblLoad)
        Me.gbLoad.Controls.Add(Me.btnRemoveLoad)
        Me.gbLoad.Controls.Add(Me.btnAddLoad)
        Me.gbLoad.Controls.Add(Me.ddlLoad)
        Me.gbLoad.Location = New System.Drawing.Point(621, 3)
        Me.gbLoad.Name = "gbLoad"
        Me.gbLoad.Size = New System.Drawing.Size(200, 461)
        Me.gbLoad.TabIndex = 3
        Me.gbLoad.TabStop = False
        Me.gbLoad.Text = "Load Index"
        '
        'ddlBrands
        '
        Me.ddlBrands.AllowCreate = True
        Me.ddlBrands.Amc = CType(1, Short)
        Me.ddlBrands.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlBrands.Appearance.Options.UseFont = True
        Me.ddlBrands.DefaultValue = Nothing
        Me.ddlBrands.Description = Nothing
        Me.ddlBrands.DmsDataControl = Nothing
        Me.ddlBrands.DmsRecordName = "Params"
        Me.ddlBrands.IsCompany = False
        Me.ddlBrands.Location = New System.Drawing.Point(6, 20)
        Me.ddlBrands.LookupAmc = "1"
        Me.ddlBrands.LookupData = ""
        Me.ddlBrands.LookupFileName = "PROFILE.TABLES"
        Me.ddlBrands.LookupItemName = "TYRE.BRANDS"
        Me.ddlBrands.Name = "ddlBrands"
        Me.ddlBrands.Size = New System.Drawing.Size(188, 24)
        Me.ddlBrands.Svmc = CType(0, Short)
        Me.ddlBrands.TabIndex = 0
        Me.ddlBrands.Value = Nothing
        Me.ddlBrands.Vmc = CType(0, Short)
        '
        'ddlSizes
        '
        Me.ddlSizes.AllowCreate = True
        Me.ddlSizes.Amc = CType(2, Short)
        Me.ddlSizes.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlSizes.Appearance.Options.UseFont = True
        Me.ddlSizes.DefaultValue = Nothing
        Me.ddlSizes.Description = Nothing
        Me.ddlSizes.DmsDataControl = Nothing
        Me.ddlSizes.DmsRecordName = "Params"
        Me.ddlSizes.IsCompany = False
        Me.ddlSizes.Location = New System.Drawing.Point(6, 20)
        Me.ddlSizes.LookupAmc = "1"
        Me.ddlSizes.LookupData = ""
        Me.ddlSizes.LookupFileName = "PROFILE.TABLES"
        Me.ddlSizes.LookupItemName = "TYRE.SIZES"
        Me.ddlSizes.Name = "ddlSizes"
        Me.ddlSizes.Size = New System.Drawing.Size(188, 24)
        Me.ddlSizes.Svmc = CType(0, Short)
        Me.ddlSizes.TabIndex = 1
        Me.ddlSizes.Value = Nothing
        Me.ddlSizes.Vmc = CType(1, Short)
        '
        'ddlSpeed
        '
        Me.ddlSpeed.AllowCreate = True
        Me.ddlSpeed.Amc = CType(3, Short)
        Me.ddlSpeed.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlSpeed.Appearance.Options.UseFont = True
        Me.ddlSpeed.DefaultValue = Nothing
        Me.ddlSpeed.Description = Nothing
        Me.ddlSpeed.DmsDataControl = Nothing
        Me.ddlSpeed.DmsRecordName = "Params"
        Me.ddlSpeed.IsCompany = False
        Me.ddlSpeed.Location = New System.Drawing.Point(6, 20)
        Me.ddlSpeed.LookupAmc = "1"
        Me.ddlSpeed.LookupData = ""
        Me.ddlSpeed.LookupFileName = "PROFILE.TABLES"
        Me.ddlSpeed.LookupItemName = "TYRE.RATINGS"
        Me.ddlSpeed.Name = "ddlSpeed"
        Me.ddlSpeed.Size = New System.Drawing.Size(188, 24)
        Me.ddlSpeed.Svmc = CType(0, Short)
        Me.ddlSpeed.TabIndex = 1
        Me.ddlSpeed.Value = Nothing
        Me.ddlSpeed.Vmc = CType(0, Short)
        '
        'ddlLoad
        '
        Me.ddlLoad.AllowCreate = True
        Me.ddlLoad.Amc = CType(4, Short)
        Me.ddlLoad.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlLoad.Appearance.Options.UseFont = True
        Me.ddlLoad.DefaultValue = Nothing
        Me.ddlLoad.Description = Nothing
        Me.ddlLoad.DmsDataControl = Nothing
        Me.ddlLoad.DmsRecordName = "Params"
        Me.ddlLoad.IsCompany = False
        Me.ddlLoad.Location = New System.Drawing.Point(6, 20)
        Me.ddlLoad.LookupAmc = "1"
        Me.ddlLoad.LookupData = ""
        Me.ddlLoad.LookupFileName = "PROFILE.TABLES"
        Me.ddlLoad.LookupItemName = "TYRE.LOADS"
        Me.ddlLoad.Name = "ddlLoad"
        Me.ddlLoad.Size = New System.Drawing.Size(188, 24)
        Me.ddlLoad.Svmc = CType(0, Short)
        Me.ddlLoad.TabIndex = 1
        Me.ddlLoad.Value = Nothing
        Me.ddlLoad.Vmc = CType(0, Short)
        '
        'tblBrands
        '
        Me.tblBrands.AllowManualSort = False
        Me.tblBrands.AllowMultiSelect = False
        Me.tblBrands.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBrands.Appearance.Options.UseFont = True
        Me.tblBrands.Backcolor = System.Drawing.Color.Empty
        Me.tblBrands.Checked = False
        Me.tblBrands.Cols = 0
        Me.tblBrands.ColumnAutoSize = True
        Me.tblBrands.DmsDataControl = Nothing
        Me.tblBrands.Location = New System.Drawing.Point(6, 76)
        Me.tblBrands.Name = "tblBrands"
        Me.tblBrands.NoRefresh = False
        Me.tblBrands.Size = New System.Drawing.Size(188, 379)
        Me.tblBrands.TabIndex = 1
        Me.tblBrands.TableStyle = DorleVo.DmsTable.Style.Excel
        '
        'btnAddBrand
        '
        Me.btnAddBrand.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddBrand.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddBrand.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddBrand.Appearance.Options.UseBackColor = True
        Me.btnAddBrand.Appearance.Options.UseBorderColor = True
        Me.btnAddBrand.Appearance.Options.UseForeColor = True
        Me.btnAddBrand.Appearance.Options.UseTextOptions = True
        Me.btnAddBrand.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddBrand.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnAddBrand.AppearanceHovered.Options.UseBackColor = True
        Me.btnAddBrand.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddBrand.DefaultButton = False
        Me.btnAddBrand.DmsDataControl = Nothing
        Me.btnAddBrand.Location = New System.Drawing.Point(6, 50)
        Me.btnAddBrand.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddBrand.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAddBrand.Name = "btnAddBrand"
        Me.btnAddBrand.Size = New System.Drawing.Size(75, 23)
        Me.btnAddBrand.TabIndex = 2
        Me.btnAddBrand.Text = "Add"
        Me.btnAddBrand.UseVisualStyleBackColor = False
        '
        'btnRemoveBrand
        '
        Me.btnRemoveBrand.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemoveBrand.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveBrand.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemoveBrand.Appearance.Options.UseBackColor = True
        Me.btnRemoveBrand.Appearance.Options.UseBorderColor = True
        Me.btnRemoveBrand.Appearance.Options.UseForeColor = True
        Me.btnRemoveBrand.Appearance.Options.UseTextOptions = True
        Me.btnRemoveBrand.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveBrand.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRemoveBrand.AppearanceHovered.Options.UseBackColor = True
        Me.btnRemoveBrand.AppearanceHovered.Options.UseForeColor = True
        Me.btnRemoveBrand.DefaultButton = False
        Me.btnRemoveBrand.DmsDataControl = Nothing
        Me.btnRemoveBrand.Location = New System.Drawing.Point(87, 50)
        Me.btnRemoveBrand.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRemoveBrand.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRemoveBrand.Name = "btnRemoveBrand"
        Me.btnRemoveBrand.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveBrand.TabIndex = 3
        Me.btnRemoveBrand.Text = "Remove"
        Me.btnRemoveBrand.UseVisualStyleBackColor = False
        '
        'btnRemoveSize
        '
        Me.btnRemoveSize.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemoveSize.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveSize.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemoveSize.Appearance.Options.UseBackColor = True
        Me.btnRemoveSize.Appearance.Options.UseBorderColor = True
        Me.btnRemoveSize.Appearance.Options.UseForeColor = True
        Me.btnRemoveSize.Appearance.Options.UseTextOptions = True
        Me.btnRemoveSize.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveSize.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRemoveSize.AppearanceHovered.Options.UseBackColor = True
        Me.btnRemoveSize.AppearanceHovered.Options.UseForeColor = True
        Me.btnRemoveSize.DefaultButton = False
        Me.btnRemoveSize.DmsDataControl = Nothing
        Me.btnRemoveSize.Location = New System.Drawing.Point(87, 50)
        Me.btnRemoveSize.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRemoveSize.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRemoveSize.Name = "btnRemoveSize"
        Me.btnRemoveSize.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveSize.TabIndex = 5
        Me.btnRemoveSize.Text = "Remove"
        Me.btnRemoveSize.UseVisualStyleBackColor = False
        '
        'btnAddSize
        '
        Me.btnAddSize.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddSize.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddSize.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddSize.Appearance.Options.UseBackColor = True
        Me.btnAddSize.Appearance.Options.UseBorderColor = True
        Me.btnAddSize.Appearance.Options.UseForeColor = True
        Me.btnAddSize.Appearance.Options.UseTextOptions = True
        Me.btnAddSize.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddSize.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnAddSize.AppearanceHovered.Options.UseBackColor = True
        Me.btnAddSize.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddSize.DefaultButton = False
        Me.btnAddSize.DmsDataControl = Nothing
        Me.btnAddSize.Location = New System.Drawing.Point(6, 50)
        Me.btnAddSize.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddSize.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAddSize.Name = "btnAddSize"
        Me.btnAddSize.Size = New System.Drawing.Size(75, 23)
        Me.btnAddSize.TabIndex = 4
        Me.btnAddSize.Text = "Add"
        Me.btnAddSize.UseVisualStyleBackColor = False
        '
        'tblSizes
        '
        Me.tblSizes.AllowManualSort = False
        Me.tblSizes.AllowMultiSelect = False
        Me.tblSizes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSizes.Appearance.Options.UseFont = True
        Me.tblSizes.Backcolor = System.Drawing.Color.Empty
        Me.tblSizes.Checked = False
        Me.tblSizes.Cols = 0
        Me.tblSizes.ColumnAutoSize = True
        Me.tblSizes.DmsDataControl = Nothing
        Me.tblSizes.Location = New System.Drawing.Point(6, 76)
        Me.tblSizes.Name = "tblSizes"
        Me.tblSizes.NoRefresh = False
        Me.tblSizes.Size = New System.Drawing.Size(188, 379)
        Me.tblSizes.TabIndex = 6
        Me.tblSizes.TableStyle = DorleVo.DmsTable.Style.Excel
        '
        'btnRemoveSpeed
        '
        Me.btnRemoveSpeed.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemoveSpeed.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveSpeed.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemoveSpeed.Appearance.Options.UseBackColor = True
        Me.btnRemoveSpeed.Appearance.Options.UseBorderColor = True
        Me.btnRemoveSpeed.Appearance.Options.UseForeColor = True
        Me.btnRemoveSpeed.Appearance.Options.UseTextOptions = True
        Me.btnRemoveSpeed.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveSpeed.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRemoveSpeed.AppearanceHovered.Options.UseBackColor = True
        Me.btnRemoveSpeed.AppearanceHovered.Options.UseForeColor = True
        Me.btnRemoveSpeed.DefaultButton = False
        Me.btnRemoveSpeed.DmsDataControl = Nothing
        Me.btnRemoveSpeed.Location = New System.Drawing.Point(87, 50)
        Me.btnRemoveSpeed.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRemoveSpeed.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRemoveSpeed.Name = "btnRemoveSpeed"
        Me.btnRemoveSpeed.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveSpeed.TabIndex = 7
        Me.btnRemoveSpeed.Text = "Remove"
        Me.btnRemoveSpeed.UseVisualStyleBackColor = False
        '
        'btnAddSpeed
        '
        Me.btnAddSpeed.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddSpeed.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddSpeed.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddSpeed.Appearance.Options.UseBackColor = True
        Me.btnAddSpeed.Appearance.Options.UseBorderColor = True
        Me.btnAddSpeed.Appearance.Options.UseForeColor = True
        Me.btnAddSpeed.Appearance.Options.UseTextOptions = True
        Me.btnAddSpeed.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddSpeed.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnAddSpeed.AppearanceHovered.Options.UseBackColor = True
        Me.btnAddSpeed.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddSpeed.DefaultButton = False
        Me.btnAddSpeed.DmsDataControl = Nothing
        Me.btnAddSpeed.Location = New System.Drawing.Point(6, 50)
        Me.btnAddSpeed.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddSpeed.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAddSpeed.Name = "btnAddSpeed"
        Me.btnAddSpeed.Size = New System.Drawing.Size(75, 23)
        Me.btnAddSpeed.TabIndex = 6
        Me.btnAddSpeed.Text = "Add"
        Me.btnAddSpeed.UseVisualStyleBackColor = False
        '
        'tblSpeed
        '
        Me.tblSpeed.AllowManualSort = False
        Me.tblSpeed.AllowMultiSelect = False
        Me.tblSpeed.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSpeed.Appearance.Options.UseFont = True
        Me.tblSpeed.Backcolor = System.Drawing.Color.Empty
        Me.tblSpeed.Checked = False
        Me.tblSpeed.Cols = 0
        Me.tblSpeed.ColumnAutoSize = True
        Me.tblSpeed.DmsDataControl = Nothing
        Me.tblSpeed.Location = New System.Drawing.Point(6, 76)
        Me.tblSpeed.Name = "tblSpeed"
        Me.tblSpeed.NoRefresh = False
        Me.tblSpeed.Size = New System.Drawing.Size(188, 379)
        Me.tblSpeed.TabIndex = 8
        Me.tblSpeed.TableStyle = DorleVo.DmsTable.Style.Excel
        '
        'btnRemoveLoad
        '
        Me.btnRemoveLoad.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemoveLoad.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveLoad.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemoveLoad.Appearance.Options.UseBackColor = True
        Me.btnRemoveLoad.Appearance.Options.UseBorderColor = True
        Me.btnRemoveLoad.Appearance.Options.UseForeColor = True
        Me.btnRemoveLoad.Appearance.Options.UseTextOptions = True
        Me.btnRemoveLoad.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveLoad.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRemoveLoad.AppearanceHovered.Options.UseBackColor = True
        Me.btnRemoveLoad.AppearanceHovered.Options.UseForeColor = True
        Me.btnRemoveLoad.DefaultButton = False
        Me.btnRemoveLoad.DmsDataControl = Nothing
        Me.btnRemoveLoad.Location = New System.Drawing.Point(87, 50)
        Me.btnRemoveLoad.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRemoveLoad.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRemoveLoad.Name = "btnRemoveLoad"
        Me.btnRemoveLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveLoad.TabIndex = 9
        Me.btnRemoveLoad.Text = "Remove"
        Me.btnRemoveLoad.UseVisualStyleBackColor = False
        '
        'btnAddLoad
        '
        Me.btnAddLoad.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddLoad.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddLoad.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddLoad.Appearance.Options.UseBackColor = True
        Me.btnAddLoad.Appearance.Options.UseBorderColor = True
        Me.btnAddLoad.Appearance.Options.UseForeColor = True
        Me.btnAddLoad.Appearance.Options.UseTextOptions = True
        Me.btnAddLoad.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddLoad.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnAddLoad.AppearanceHovered.Options.UseBackColor = True
        Me.btnAddLoad.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddLoad.DefaultButton = False
        Me.btnAddLoad.DmsDataControl = Nothing
        Me.btnAddLoad.Location = New System.Drawing.Point(6, 50)
        Me.btnAddLoad.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddLoad.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAddLoad.Name = "btnAddLoad"
        Me.btnAddLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnAddLoad.TabIndex = 8
        Me.btnAddLoad.Text = "Add"
        Me.btnAddLoad.UseVisualStyleBackColor = False
        '
        'tblLoad
        '
        Me.tblLoad.AllowManualSort = False
        Me.tblLoad.AllowMultiSelect = False
        Me.tblLoad.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblLoad.Appearance.Options.UseFont = True
        Me.tblLoad.Backcolor = System.Drawing.Color.Empty
        Me.tblLoad.Checked = False
        Me.tblLoad.Cols = 0
        Me.tblLoad.ColumnAutoSize = True
        Me.tblLoad.DmsDataControl = Nothing
        Me.tblLoad.Location = New System.Drawing.Point(5, 76)
        Me.tblLoad.Name = "tblLoad"
        Me.tblLoad.NoRefresh = False
        Me.tblLoad.Size = New System.Drawing.Size(188, 379)
        Me.tblLoad.TabIndex = 10
        Me.tblLoad.TableStyle = DorleVo.DmsTable.Style.Excel
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseBorderColor = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.Appearance.Options.UseTextOptions = True
        Me.btnSave.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSave.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSave.AppearanceHovered.Options.UseBackColor = True
        Me.btnSave.AppearanceHovered.Options.UseForeColor = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.Location = New System.Drawing.Point(756, 513)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmVhcTyreSettings
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(843, 565)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.tbcTyreTabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmVhcTyreSettings.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmVhcTyreSettings.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmVhcTyreSettings"
        Me.Text = "Tyre Settings [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.tbcTyreTabs, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        CType(Me.tbcTyreTabs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcTyreTabs.ResumeLayout(False)
        Me.tpDepthRules.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbBrands.ResumeLayout(False)
        Me.gbSizes.ResumeLayout(False)
        Me.gbSpeed.ResumeLayout(False)
        Me.gbLoad.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbcTyreTabs As DorleVo.NavTabControl
    Friend WithEvents tpDepthRules As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblRules As DorleVo.DmsTable
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents txtDepthMin As DorleVo.DmsTextBox
    Friend WithEvents lblGreen As DorleVo.DmsLabel
    Friend WithEvents txtStep As DorleVo.DmsTextBox
    Friend WithEvents lblStep As DorleVo.DmsLabel
    Friend WithEvents txtDepthMax As DorleVo.DmsTextBox
    Friend WithEvents lblTo As DorleVo.DmsLabel
    Friend WithEvents txtRed As DorleVo.DmsTextBox
    Friend WithEvents lblRed As DorleVo.DmsLabel
    Friend WithEvents txtAmber As DorleVo.DmsTextBox
    Friend WithEvents lblAmber As DorleVo.DmsLabel
    Friend WithEvents txtGreen As DorleVo.DmsTextBox
    Friend WithEvents btnGenRules As DorleVo.DmsButton
    Friend WithEvents btnClear As DorleVo.DmsButton
    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents gbBrands As System.Windows.Forms.GroupBox
    Friend WithEvents gbSizes As System.Windows.Forms.GroupBox
    Friend WithEvents gbTyreBrands As System.Windows.Forms.GroupBox
    Friend WithEvents gbLoad As System.Windows.Forms.GroupBox
    Friend WithEvents gbSpeed As System.Windows.Forms.GroupBox
    Friend WithEvents ddlLoad As DorleVo.DmsLookup
    Friend WithEvents ddlSpeed As DorleVo.DmsLookup
    Friend WithEvents ddlSizes As DorleVo.DmsLookup
    Friend WithEvents tblBrands As DorleVo.DmsTable
    Friend WithEvents ddlBrands As DorleVo.DmsLookup
    Friend WithEvents tblSizes As DorleVo.DmsTable
    Friend WithEvents btnRemoveSize As DorleVo.DmsButton
    Friend WithEvents btnAddSize As DorleVo.DmsButton
    Friend WithEvents btnRemoveBrand As DorleVo.DmsButton
    Friend WithEvents btnAddBrand As DorleVo.DmsButton
    Friend WithEvents btnRemoveLoad As DorleVo.DmsButton
    Friend WithEvents btnAddLoad As DorleVo.DmsButton
    Friend WithEvents tblSpeed As DorleVo.DmsTable
    Friend WithEvents btnRemoveSpeed As DorleVo.DmsButton
    Friend WithEvents btnAddSpeed As DorleVo.DmsButton
    Friend WithEvents tblLoad As DorleVo.DmsTable
    Friend WithEvents btnSave As DorleVo.DmsButton
End Class
