<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBuildNewVehicleFormCapService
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBuildNewVehicleFormCapService))
        Dim ClsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.ChkCurrentOnly = New DevExpress.XtraEditors.CheckEdit()
        Me.TxtCapCode = New DevExpress.XtraEditors.TextEdit()
        Me.TxtCapId = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnBuild = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LueManufacturer = New DevExpress.XtraEditors.LookUpEdit()
        Me.LueModel = New DevExpress.XtraEditors.LookUpEdit()
        Me.LueDerivatives = New DevExpress.XtraEditors.LookUpEdit()
        Me.LueVehicleType = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl6 = New DorleVo.DmsGroupControl()
        Me.RptVehicleOptions = New DorleVo.DmsReport()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.TxtModelYear = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtVat = New DevExpress.XtraEditors.TextEdit()
        Me.TxtRetailPrice = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.ChkCurrentOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCapCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCapId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueManufacturer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueDerivatives.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueVehicleType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TxtModelYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TxtVat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtRetailPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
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
        'ChkCurrentOnly
        '
        Me.ChkCurrentOnly.Location = New System.Drawing.Point(31, 34)
        Me.ChkCurrentOnly.Name = "ChkCurrentOnly"
        Me.ChkCurrentOnly.Properties.Caption = "Current Only"
        Me.ChkCurrentOnly.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ChkCurrentOnly.Size = New System.Drawing.Size(126, 20)
        Me.ChkCurrentOnly.TabIndex = 36
        '
        'TxtCapCode
        '
        Me.TxtCapCode.Location = New System.Drawing.Point(689, 115)
        Me.TxtCapCode.Name = "TxtCapCode"
        Me.TxtCapCode.Properties.ReadOnly = True
        Me.TxtCapCode.Size = New System.Drawing.Size(258, 20)
        Me.TxtCapCode.TabIndex = 35
        '
        'TxtCapId
        '
        Me.TxtCapId.Location = New System.Drawing.Point(689, 88)
        Me.TxtCapId.Name = "TxtCapId"
        Me.TxtCapId.Properties.ReadOnly = True
        Me.TxtCapId.Size = New System.Drawing.Size(259, 20)
        Me.TxtCapId.TabIndex = 34
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(582, 117)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl6.TabIndex = 33
        Me.LabelControl6.Text = "CAP Code"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(582, 90)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl5.TabIndex = 32
        Me.LabelControl5.Text = "CAP Id"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(34, 144)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl4.TabIndex = 31
        Me.LabelControl4.Text = "Derivatives"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(34, 117)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl3.TabIndex = 30
        Me.LabelControl3.Text = "Model"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(34, 90)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl2.TabIndex = 29
        Me.LabelControl2.Text = "Manufacturer"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(34, 65)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl1.TabIndex = 28
        Me.LabelControl1.Text = "Type"
        '
        'BtnBuild
        '
        Me.BtnBuild.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnBuild.Enabled = False
        Me.BtnBuild.Location = New System.Drawing.Point(900, 638)
        Me.BtnBuild.Name = "BtnBuild"
        Me.BtnBuild.Size = New System.Drawing.Size(112, 33)
        Me.BtnBuild.TabIndex = 26
        Me.BtnBuild.Text = "Build"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Location = New System.Drawing.Point(754, 638)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(112, 33)
        Me.BtnCancel.TabIndex = 27
        Me.BtnCancel.Text = "Cancel"
        '
        'LueManufacturer
        '
        Me.LueManufacturer.Enabled = False
        Me.LueManufacturer.Location = New System.Drawing.Point(141, 87)
        Me.LueManufacturer.Name = "LueManufacturer"
        Me.LueManufacturer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueManufacturer.Properties.NullText = ""
        Me.LueManufacturer.Size = New System.Drawing.Size(366, 20)
        Me.LueManufacturer.TabIndex = 23
        '
        'LueModel
        '
        Me.LueModel.Enabled = False
        Me.LueModel.Location = New System.Drawing.Point(141, 113)
        Me.LueModel.Name = "LueModel"
        Me.LueModel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueModel.Properties.NullText = ""
        Me.LueModel.Size = New System.Drawing.Size(366, 20)
        Me.LueModel.TabIndex = 24
        '
        'LueDerivatives
        '
        Me.LueDerivatives.Enabled = False
        Me.LueDerivatives.Location = New System.Drawing.Point(141, 139)
        Me.LueDerivatives.Name = "LueDerivatives"
        Me.LueDerivatives.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueDerivatives.Properties.NullText = ""
        Me.LueDerivatives.Size = New System.Drawing.Size(366, 20)
        Me.LueDerivatives.TabIndex = 25
        '
        'LueVehicleType
        '
        Me.LueVehicleType.Location = New System.Drawing.Point(141, 62)
        Me.LueVehicleType.Name = "LueVehicleType"
        Me.LueVehicleType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueVehicleType.Properties.NullText = ""
        Me.LueVehicleType.Size = New System.Drawing.Size(366, 20)
        Me.LueVehicleType.TabIndex = 22
        '
        'GroupControl6
        '
        Me.GroupControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl6.Controls.Add(Me.RptVehicleOptions)
        Me.GroupControl6.Location = New System.Drawing.Point(9, 436)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(1003, 180)
        Me.GroupControl6.TabIndex = 37
        Me.GroupControl6.Text = "Factory Options"
        '
        'RptVehicleOptions
        '
        Me.RptVehicleOptions.AllowColumnMove = True
        Me.RptVehicleOptions.AllowSort = True
        Me.RptVehicleOptions.AllowUpdate = True
        Me.RptVehicleOptions.AllowUpdateOnBlur = False
        Me.RptVehicleOptions.AlternatingRows = False
        Me.RptVehicleOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RptVehicleOptions.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptVehicleOptions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptVehicleOptions.Appearance.Options.UseBorderColor = True
        Me.RptVehicleOptions.Appearance.Options.UseFont = True
        Me.RptVehicleOptions.AutoFilter = True
        Me.RptVehicleOptions.CaptionHeight = 0
        Me.RptVehicleOptions.CollapseColor = System.Drawing.Color.Empty
        Me.RptVehicleOptions.ComboBoxSource = Nothing
        Me.RptVehicleOptions.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptVehicleOptions.DataMember = ""
        Me.RptVehicleOptions.DataSource = Nothing
        Me.RptVehicleOptions.DataView = Nothing
        ClsDmsData2.NoEvents = False
        ClsDmsData2.OperatingSilent = False
        ClsDmsData2.SessionId = ""
        Me.RptVehicleOptions.DmsDataControl = ClsDmsData2
        Me.RptVehicleOptions.ExpandColor = System.Drawing.Color.Empty
        Me.RptVehicleOptions.ExportInProgress = False
        Me.RptVehicleOptions.FetchRowStyles = False
        Me.RptVehicleOptions.FilterBar = False
        Me.RptVehicleOptions.GroupBar = False
        Me.RptVehicleOptions.GroupByCaption = Nothing
        Me.RptVehicleOptions.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Auto
        Me.RptVehicleOptions.Heading = Nothing
        Me.RptVehicleOptions.Location = New System.Drawing.Point(5, 23)
        Me.RptVehicleOptions.LookupDataSource = Nothing
        Me.RptVehicleOptions.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.RptVehicleOptions.MarqueeStyle = Nothing
        Me.RptVehicleOptions.MultiSelect = False
        Me.RptVehicleOptions.Name = "RptVehicleOptions"
        Me.RptVehicleOptions.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptVehicleOptions.ScrollTrack = False
        Me.RptVehicleOptions.ShowSelectedCell = True
        Me.RptVehicleOptions.Size = New System.Drawing.Size(993, 152)
        Me.RptVehicleOptions.SourceDataView = Nothing
        Me.RptVehicleOptions.TabIndex = 0
        Me.RptVehicleOptions.ToolTipController = Nothing
        Me.RptVehicleOptions.WrapCellPointer = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.TxtModelYear)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LueVehicleType)
        Me.GroupControl1.Controls.Add(Me.TxtCapCode)
        Me.GroupControl1.Controls.Add(Me.ChkCurrentOnly)
        Me.GroupControl1.Controls.Add(Me.TxtCapId)
        Me.GroupControl1.Controls.Add(Me.LueDerivatives)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LueModel)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LueManufacturer)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Location = New System.Drawing.Point(9, 9)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1003, 177)
        Me.GroupControl1.TabIndex = 38
        Me.GroupControl1.Text = "Identification"
        '
        'TxtModelYear
        '
        Me.TxtModelYear.Location = New System.Drawing.Point(689, 62)
        Me.TxtModelYear.Name = "TxtModelYear"
        Me.TxtModelYear.Properties.ReadOnly = True
        Me.TxtModelYear.Size = New System.Drawing.Size(258, 20)
        Me.TxtModelYear.TabIndex = 38
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(581, 65)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl8.TabIndex = 37
        Me.LabelControl8.Text = "Model Year"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox6)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.TxtVat)
        Me.GroupControl2.Controls.Add(Me.TxtRetailPrice)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Location = New System.Drawing.Point(9, 192)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1003, 97)
        Me.GroupControl2.TabIndex = 39
        Me.GroupControl2.Text = "Pricing"
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 22
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(141, 64)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "capNvd"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(259, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 38
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox6.Vmc = 0
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(34, 66)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl12.TabIndex = 37
        Me.LabelControl12.Text = "Delivery"
        '
        'TxtVat
        '
        Me.TxtVat.Location = New System.Drawing.Point(689, 34)
        Me.TxtVat.Name = "TxtVat"
        Me.TxtVat.Properties.ReadOnly = True
        Me.TxtVat.Size = New System.Drawing.Size(259, 20)
        Me.TxtVat.TabIndex = 36
        '
        'TxtRetailPrice
        '
        Me.TxtRetailPrice.Location = New System.Drawing.Point(141, 34)
        Me.TxtRetailPrice.Name = "TxtRetailPrice"
        Me.TxtRetailPrice.Properties.ReadOnly = True
        Me.TxtRetailPrice.Size = New System.Drawing.Size(259, 20)
        Me.TxtRetailPrice.TabIndex = 35
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(34, 37)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl7.TabIndex = 28
        Me.LabelControl7.Text = "Retail"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(581, 37)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl10.TabIndex = 29
        Me.LabelControl10.Text = "Vat"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox5)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox4)
        Me.GroupControl3.Controls.Add(Me.LabelControl14)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox3)
        Me.GroupControl3.Controls.Add(Me.LabelControl13)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox1)
        Me.GroupControl3.Controls.Add(Me.LabelControl9)
        Me.GroupControl3.Controls.Add(Me.LabelControl11)
        Me.GroupControl3.Location = New System.Drawing.Point(9, 295)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1003, 135)
        Me.GroupControl3.TabIndex = 40
        Me.GroupControl3.Text = "Costing"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 26
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(689, 66)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "capNvd"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(259, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 44
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox4.Vmc = 0
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(581, 70)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl14.TabIndex = 43
        Me.LabelControl14.Text = "First Service"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 24
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(141, 66)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "capNvd"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(259, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 42
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox3.Vmc = 0
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(34, 71)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl13.TabIndex = 41
        Me.LabelControl13.Text = "Delivery"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 25
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(689, 33)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "capNvd"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(259, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 40
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 23
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(141, 33)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "capNvd"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(259, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 39
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox1.Vmc = 0
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(34, 38)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl9.TabIndex = 28
        Me.LabelControl9.Text = "Vehicle"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(581, 37)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl11.TabIndex = 29
        Me.LabelControl11.Text = "PDI"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 27
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(141, 98)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "capNvd"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(259, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 46
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox5.Vmc = 0
        '
        'LabelControl15
        '
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl15.Location = New System.Drawing.Point(34, 98)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(90, 26)
        Me.LabelControl15.TabIndex = 45
        Me.LabelControl15.Text = "Factory Options Cost%"
        '
        'FrmBuildNewVehicleFormCapService
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 688)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.BtnBuild)
        Me.Controls.Add(Me.BtnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FrmBuildNewVehicleFormCapService.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "FrmBuildNewVehicleFormCapService"
        Me.Text = "Build New Vehicle"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.BtnCancel, 0)
        Me.Controls.SetChildIndex(Me.BtnBuild, 0)
        Me.Controls.SetChildIndex(Me.GroupControl6, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl2, 0)
        Me.Controls.SetChildIndex(Me.GroupControl3, 0)
        CType(Me.ChkCurrentOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCapCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCapId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueManufacturer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueDerivatives.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueVehicleType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TxtModelYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TxtVat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtRetailPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ChkCurrentOnly As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TxtCapCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtCapId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnBuild As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LueManufacturer As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LueModel As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LueDerivatives As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LueVehicleType As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl6 As DorleVo.DmsGroupControl
    Friend WithEvents RptVehicleOptions As DorleVo.DmsReport
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtVat As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtRetailPrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtModelYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
End Class
