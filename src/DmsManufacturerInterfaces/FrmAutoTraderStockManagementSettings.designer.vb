<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAutoTraderStockManagementSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAutoTraderStockManagementSettings))
        Me.TxtAutoTraderBaseAddress = New DorleVo.DmsTextBox()
        Me.btnSave = New DorleVo.DmsButton()
        Me.TxtAdvertiserId = New DorleVo.DmsTextBox()
        Me.btnClose = New DorleVo.DmsButton()
        Me.TxtAuthBaseAddress = New DorleVo.DmsTextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox13 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsCheckBox12 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox11 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.cbIncVATStatus = New DorleVo.DmsCheckBox()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbIncVATStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TxtAutoTraderBaseAddress
        '
        Me.TxtAutoTraderBaseAddress.AIPrompt = ""
        Me.TxtAutoTraderBaseAddress.Amc = CType(2, Short)
        Me.TxtAutoTraderBaseAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtAutoTraderBaseAddress.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAutoTraderBaseAddress.Appearance.Options.UseFont = True
        Me.TxtAutoTraderBaseAddress.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtAutoTraderBaseAddress.DmsDataControl = Nothing
        Me.TxtAutoTraderBaseAddress.HintText = ""
        Me.TxtAutoTraderBaseAddress.IsModified = False
        Me.TxtAutoTraderBaseAddress.IsSage = False
        Me.TxtAutoTraderBaseAddress.Location = New System.Drawing.Point(161, 42)
        Me.TxtAutoTraderBaseAddress.MultiLine = False
        Me.TxtAutoTraderBaseAddress.MultiLineSeperator = "ü"
        Me.TxtAutoTraderBaseAddress.Name = "TxtAutoTraderBaseAddress"
        Me.TxtAutoTraderBaseAddress.Password = False
        Me.TxtAutoTraderBaseAddress.ReadOnly = False
        Me.TxtAutoTraderBaseAddress.RecordName = "atSettings"
        Me.TxtAutoTraderBaseAddress.SelectionStart = CType(0, Object)
        Me.TxtAutoTraderBaseAddress.Size = New System.Drawing.Size(325, 24)
        Me.TxtAutoTraderBaseAddress.Svmc = CType(0, Short)
        Me.TxtAutoTraderBaseAddress.TabIndex = 34
        Me.TxtAutoTraderBaseAddress.Type = DorleVo.DmsTextBox.DataType.HzLz
        Me.TxtAutoTraderBaseAddress.Vmc = CType(0, Short)
        Me.TxtAutoTraderBaseAddress.WordWrap = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(129, 732)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(95, 23)
        Me.btnSave.TabIndex = 37
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'TxtAdvertiserId
        '
        Me.TxtAdvertiserId.AIPrompt = ""
        Me.TxtAdvertiserId.Amc = CType(1, Short)
        Me.TxtAdvertiserId.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtAdvertiserId.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdvertiserId.Appearance.Options.UseFont = True
        Me.TxtAdvertiserId.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtAdvertiserId.DmsDataControl = Nothing
        Me.TxtAdvertiserId.HintText = ""
        Me.TxtAdvertiserId.IsModified = False
        Me.TxtAdvertiserId.IsSage = False
        Me.TxtAdvertiserId.Location = New System.Drawing.Point(161, 12)
        Me.TxtAdvertiserId.MultiLine = False
        Me.TxtAdvertiserId.MultiLineSeperator = "ü"
        Me.TxtAdvertiserId.Name = "TxtAdvertiserId"
        Me.TxtAdvertiserId.Password = False
        Me.TxtAdvertiserId.ReadOnly = False
        Me.TxtAdvertiserId.RecordName = "atSettings"
        Me.TxtAdvertiserId.SelectionStart = CType(0, Object)
        Me.TxtAdvertiserId.Size = New System.Drawing.Size(160, 24)
        Me.TxtAdvertiserId.Svmc = CType(0, Short)
        Me.TxtAdvertiserId.TabIndex = 33
        Me.TxtAdvertiserId.Type = DorleVo.DmsTextBox.DataType.HzLz
        Me.TxtAdvertiserId.Vmc = CType(0, Short)
        Me.TxtAdvertiserId.WordWrap = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(255, 732)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(95, 23)
        Me.btnClose.TabIndex = 38
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'TxtAuthBaseAddress
        '
        Me.TxtAuthBaseAddress.AIPrompt = ""
        Me.TxtAuthBaseAddress.Amc = CType(3, Short)
        Me.TxtAuthBaseAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtAuthBaseAddress.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAuthBaseAddress.Appearance.Options.UseFont = True
        Me.TxtAuthBaseAddress.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtAuthBaseAddress.DmsDataControl = Nothing
        Me.TxtAuthBaseAddress.HintText = ""
        Me.TxtAuthBaseAddress.IsModified = False
        Me.TxtAuthBaseAddress.IsSage = False
        Me.TxtAuthBaseAddress.Location = New System.Drawing.Point(161, 72)
        Me.TxtAuthBaseAddress.MultiLine = False
        Me.TxtAuthBaseAddress.MultiLineSeperator = "ü"
        Me.TxtAuthBaseAddress.Name = "TxtAuthBaseAddress"
        Me.TxtAuthBaseAddress.Password = False
        Me.TxtAuthBaseAddress.ReadOnly = False
        Me.TxtAuthBaseAddress.RecordName = "atSettings"
        Me.TxtAuthBaseAddress.SelectionStart = CType(0, Object)
        Me.TxtAuthBaseAddress.Size = New System.Drawing.Size(325, 24)
        Me.TxtAuthBaseAddress.Svmc = CType(0, Short)
        Me.TxtAuthBaseAddress.TabIndex = 35
        Me.TxtAuthBaseAddress.Type = DorleVo.DmsTextBox.DataType.HzLz
        Me.TxtAuthBaseAddress.Vmc = CType(0, Short)
        Me.TxtAuthBaseAddress.WordWrap = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(27, 72)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(91, 13)
        Me.LabelControl3.TabIndex = 41
        Me.LabelControl3.Text = "Auth Base Address"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(27, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl1.TabIndex = 39
        Me.LabelControl1.Text = "Advertiser Id"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(27, 42)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(123, 13)
        Me.LabelControl2.TabIndex = 40
        Me.LabelControl2.Text = "AutoTrader Base Address"
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = CType(5, Short)
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(11, 165)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Update Price"
        Me.DmsCheckBox1.RecordName = "atSettings"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(147, 19)
        Me.DmsCheckBox1.Svmc = CType(0, Short)
        Me.DmsCheckBox1.TabIndex = 44
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = CType(3, Short)
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = CType(5, Short)
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(11, 113)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Update Advert"
        Me.DmsCheckBox2.RecordName = "atSettings"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(147, 19)
        Me.DmsCheckBox2.Svmc = CType(0, Short)
        Me.DmsCheckBox2.TabIndex = 45
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = CType(1, Short)
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = CType(5, Short)
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = Nothing
        Me.DmsCheckBox3.Location = New System.Drawing.Point(11, 139)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Update Options"
        Me.DmsCheckBox3.RecordName = "atSettings"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(147, 19)
        Me.DmsCheckBox3.Svmc = CType(0, Short)
        Me.DmsCheckBox3.TabIndex = 46
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = CType(2, Short)
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.cbIncVATStatus)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox13)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl1.Controls.Add(Me.DmsLabel5)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox12)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox10)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox11)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox8)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox9)
        Me.GroupControl1.Controls.Add(Me.DmsLabel4)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox7)
        Me.GroupControl1.Controls.Add(Me.DmsLabel3)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox6)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox5)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox1)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.DmsLabel2)
        Me.GroupControl1.Controls.Add(Me.DmsLabel1)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox4)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox3)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox2)
        Me.GroupControl1.Location = New System.Drawing.Point(27, 132)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Size = New System.Drawing.Size(457, 583)
        Me.GroupControl1.TabIndex = 47
        Me.GroupControl1.Text = "AutoTrader Connect Settings"
        '
        'DmsCheckBox13
        '
        Me.DmsCheckBox13.Amc = CType(14, Short)
        Me.DmsCheckBox13.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox13.DmsDataControl = Nothing
        Me.DmsCheckBox13.enabled = True
        Me.DmsCheckBox13.FlatStyle = Nothing
        Me.DmsCheckBox13.Location = New System.Drawing.Point(11, 371)
        Me.DmsCheckBox13.Name = "DmsCheckBox13"
        Me.DmsCheckBox13.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox13.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox13.Properties.Caption = "Use Derivative  Id (For features ect)"
        Me.DmsCheckBox13.RecordName = "atSettings"
        Me.DmsCheckBox13.Size = New System.Drawing.Size(205, 19)
        Me.DmsCheckBox13.Svmc = CType(0, Short)
        Me.DmsCheckBox13.TabIndex = 64
        Me.DmsCheckBox13.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox13.TextImageRelation = Nothing
        Me.DmsCheckBox13.UseVisualStyleBackColor = False
        Me.DmsCheckBox13.Vmc = CType(0, Short)
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = CType(1, Short)
        Me.DmsTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(11, 427)
        Me.DmsTextBox2.MultiLine = True
        Me.DmsTextBox2.MultiLineSeperator = "ý"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "atmessage"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(427, 143)
        Me.DmsTextBox2.Svmc = CType(0, Short)
        Me.DmsTextBox2.TabIndex = 63
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.HzLz
        Me.DmsTextBox2.Vmc = CType(0, Short)
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsLabel5
        '
        Me.DmsLabel5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel5.Appearance.Options.UseFont = True
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(11, 405)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(190, 16)
        Me.DmsLabel5.TabIndex = 62
        Me.DmsLabel5.Text = "Standard Text for all Adverts"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsCheckBox12
        '
        Me.DmsCheckBox12.Amc = CType(6, Short)
        Me.DmsCheckBox12.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox12.DmsDataControl = Nothing
        Me.DmsCheckBox12.enabled = True
        Me.DmsCheckBox12.FlatStyle = Nothing
        Me.DmsCheckBox12.Location = New System.Drawing.Point(201, 319)
        Me.DmsCheckBox12.Name = "DmsCheckBox12"
        Me.DmsCheckBox12.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox12.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox12.Properties.Caption = "Include Vehicle Metrics"
        Me.DmsCheckBox12.RecordName = "atSettings"
        Me.DmsCheckBox12.Size = New System.Drawing.Size(147, 19)
        Me.DmsCheckBox12.Svmc = CType(0, Short)
        Me.DmsCheckBox12.TabIndex = 61
        Me.DmsCheckBox12.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox12.TextImageRelation = Nothing
        Me.DmsCheckBox12.UseVisualStyleBackColor = False
        Me.DmsCheckBox12.Vmc = CType(5, Short)
        '
        'DmsCheckBox10
        '
        Me.DmsCheckBox10.Amc = CType(6, Short)
        Me.DmsCheckBox10.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox10.DmsDataControl = Nothing
        Me.DmsCheckBox10.enabled = True
        Me.DmsCheckBox10.FlatStyle = Nothing
        Me.DmsCheckBox10.Location = New System.Drawing.Point(201, 293)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox10.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox10.Properties.Caption = "Include Full Vehicle Check"
        Me.DmsCheckBox10.RecordName = "atSettings"
        Me.DmsCheckBox10.Size = New System.Drawing.Size(147, 19)
        Me.DmsCheckBox10.Svmc = CType(0, Short)
        Me.DmsCheckBox10.TabIndex = 60
        Me.DmsCheckBox10.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox10.TextImageRelation = Nothing
        Me.DmsCheckBox10.UseVisualStyleBackColor = False
        Me.DmsCheckBox10.Vmc = CType(4, Short)
        '
        'DmsCheckBox11
        '
        Me.DmsCheckBox11.Amc = CType(6, Short)
        Me.DmsCheckBox11.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox11.DmsDataControl = Nothing
        Me.DmsCheckBox11.enabled = True
        Me.DmsCheckBox11.FlatStyle = Nothing
        Me.DmsCheckBox11.Location = New System.Drawing.Point(11, 345)
        Me.DmsCheckBox11.Name = "DmsCheckBox11"
        Me.DmsCheckBox11.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox11.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox11.Properties.Caption = "Include Basic Vehicle Check"
        Me.DmsCheckBox11.RecordName = "atSettings"
        Me.DmsCheckBox11.Size = New System.Drawing.Size(157, 19)
        Me.DmsCheckBox11.Svmc = CType(0, Short)
        Me.DmsCheckBox11.TabIndex = 59
        Me.DmsCheckBox11.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox11.TextImageRelation = Nothing
        Me.DmsCheckBox11.UseVisualStyleBackColor = False
        Me.DmsCheckBox11.Vmc = CType(3, Short)
        '
        'DmsCheckBox8
        '
        Me.DmsCheckBox8.Amc = CType(6, Short)
        Me.DmsCheckBox8.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox8.DmsDataControl = Nothing
        Me.DmsCheckBox8.enabled = True
        Me.DmsCheckBox8.FlatStyle = Nothing
        Me.DmsCheckBox8.Location = New System.Drawing.Point(11, 319)
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox8.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox8.Properties.Caption = "Include Features"
        Me.DmsCheckBox8.RecordName = "atSettings"
        Me.DmsCheckBox8.Size = New System.Drawing.Size(147, 19)
        Me.DmsCheckBox8.Svmc = CType(0, Short)
        Me.DmsCheckBox8.TabIndex = 58
        Me.DmsCheckBox8.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox8.TextImageRelation = Nothing
        Me.DmsCheckBox8.UseVisualStyleBackColor = False
        Me.DmsCheckBox8.Vmc = CType(2, Short)
        '
        'DmsCheckBox9
        '
        Me.DmsCheckBox9.Amc = CType(6, Short)
        Me.DmsCheckBox9.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox9.DmsDataControl = Nothing
        Me.DmsCheckBox9.enabled = True
        Me.DmsCheckBox9.FlatStyle = Nothing
        Me.DmsCheckBox9.Location = New System.Drawing.Point(11, 293)
        Me.DmsCheckBox9.Name = "DmsCheckBox9"
        Me.DmsCheckBox9.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox9.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox9.Properties.Caption = "Include MOT Tests"
        Me.DmsCheckBox9.RecordName = "atSettings"
        Me.DmsCheckBox9.Size = New System.Drawing.Size(147, 19)
        Me.DmsCheckBox9.Svmc = CType(0, Short)
        Me.DmsCheckBox9.TabIndex = 57
        Me.DmsCheckBox9.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox9.TextImageRelation = Nothing
        Me.DmsCheckBox9.UseVisualStyleBackColor = False
        Me.DmsCheckBox9.Vmc = CType(1, Short)
        '
        'DmsLabel4
        '
        Me.DmsLabel4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel4.Appearance.Options.UseFont = True
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(11, 271)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(102, 16)
        Me.DmsLabel4.TabIndex = 56
        Me.DmsLabel4.Text = "Stock Features:"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsCheckBox7
        '
        Me.DmsCheckBox7.Amc = CType(4, Short)
        Me.DmsCheckBox7.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox7.DmsDataControl = Nothing
        Me.DmsCheckBox7.enabled = True
        Me.DmsCheckBox7.FlatStyle = Nothing
        Me.DmsCheckBox7.Location = New System.Drawing.Point(11, 245)
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox7.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox7.Properties.Caption = "Stop Image Updates From Navigator"
        Me.DmsCheckBox7.RecordName = "atSettings"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(205, 19)
        Me.DmsCheckBox7.Svmc = CType(0, Short)
        Me.DmsCheckBox7.TabIndex = 55
        Me.DmsCheckBox7.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox7.TextImageRelation = Nothing
        Me.DmsCheckBox7.UseVisualStyleBackColor = False
        Me.DmsCheckBox7.Vmc = CType(0, Short)
        '
        'DmsLabel3
        '
        Me.DmsLabel3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel3.Appearance.Options.UseFont = True
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(11, 197)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(205, 16)
        Me.DmsLabel3.TabIndex = 54
        Me.DmsLabel3.Text = "Stock Update (From Navigator):"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = CType(12, Short)
        Me.DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox6.DmsDataControl = Nothing
        Me.DmsCheckBox6.enabled = True
        Me.DmsCheckBox6.FlatStyle = Nothing
        Me.DmsCheckBox6.Location = New System.Drawing.Point(11, 219)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox6.Properties.Caption = "Stop Updates From Navigator"
        Me.DmsCheckBox6.RecordName = "atSettings"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(186, 19)
        Me.DmsCheckBox6.Svmc = CType(0, Short)
        Me.DmsCheckBox6.TabIndex = 53
        Me.DmsCheckBox6.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox6.TextImageRelation = Nothing
        Me.DmsCheckBox6.UseVisualStyleBackColor = False
        Me.DmsCheckBox6.Vmc = CType(0, Short)
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = CType(7, Short)
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = Nothing
        Me.DmsCheckBox5.Location = New System.Drawing.Point(11, 48)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Create Enquiry"
        Me.DmsCheckBox5.RecordName = "atSettings"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(121, 19)
        Me.DmsCheckBox5.Svmc = CType(0, Short)
        Me.DmsCheckBox5.TabIndex = 52
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = CType(0, Short)
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = CType(8, Short)
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(174, 51)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "atSettings"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(49, 27)
        Me.DmsTextBox1.Svmc = CType(0, Short)
        Me.DmsTextBox1.TabIndex = 51
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.IntNum
        Me.DmsTextBox1.Vmc = CType(0, Short)
        Me.DmsTextBox1.WordWrap = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(138, 51)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl4.TabIndex = 50
        Me.LabelControl4.Text = "Team:"
        '
        'DmsLabel2
        '
        Me.DmsLabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel2.Appearance.Options.UseFont = True
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(11, 26)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(103, 16)
        Me.DmsLabel2.TabIndex = 49
        Me.DmsLabel2.Text = "Enquiry Update:"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel1.Appearance.Options.UseFont = True
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(11, 93)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(216, 16)
        Me.DmsLabel1.TabIndex = 48
        Me.DmsLabel1.Text = "Stock Update (From Autotrader):"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[True]
        Me.DmsCheckBox4.Amc = CType(5, Short)
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = Nothing
        Me.DmsCheckBox4.Location = New System.Drawing.Point(201, 113)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Update Images "
        Me.DmsCheckBox4.RecordName = "atSettings"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(147, 19)
        Me.DmsCheckBox4.Svmc = CType(0, Short)
        Me.DmsCheckBox4.TabIndex = 47
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = CType(4, Short)
        '
        'cbIncVATStatus
        '
        Me.cbIncVATStatus.Amc = CType(15, Short)
        Me.cbIncVATStatus.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.cbIncVATStatus.DmsDataControl = Nothing
        Me.cbIncVATStatus.enabled = True
        Me.cbIncVATStatus.FlatStyle = Nothing
        Me.cbIncVATStatus.Location = New System.Drawing.Point(203, 219)
        Me.cbIncVATStatus.Name = "cbIncVATStatus"
        Me.cbIncVATStatus.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbIncVATStatus.Properties.Appearance.Options.UseFont = True
        Me.cbIncVATStatus.Properties.Caption = "Advertise as 'Inc VAT'"
        Me.cbIncVATStatus.RecordName = "atSettings"
        Me.cbIncVATStatus.Size = New System.Drawing.Size(132, 19)
        Me.cbIncVATStatus.Svmc = CType(0, Short)
        Me.cbIncVATStatus.TabIndex = 65
        Me.cbIncVATStatus.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbIncVATStatus.TextImageRelation = Nothing
        Me.cbIncVATStatus.UseVisualStyleBackColor = False
        Me.cbIncVATStatus.Vmc = CType(1, Short)
        '
        'FrmAutoTraderStockManagementSettings
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(512, 782)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.TxtAutoTraderBaseAddress)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.TxtAdvertiserId)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TxtAuthBaseAddress)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FrmAutoTraderStockManagementSettings.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("FrmAutoTraderStockManagementSettings.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "FrmAutoTraderStockManagementSettings"
        Me.Text = "AutoTrader Settings [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl3, 0)
        Me.Controls.SetChildIndex(Me.TxtAuthBaseAddress, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.TxtAdvertiserId, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.TxtAutoTraderBaseAddress, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbIncVATStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtAutoTraderBaseAddress As DorleVo.DmsTextBox
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents TxtAdvertiserId As DorleVo.DmsTextBox
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents TxtAuthBaseAddress As DorleVo.DmsTextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox6 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox7 As DorleVo.DmsCheckBox
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox12 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox10 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox11 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox8 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox9 As DorleVo.DmsCheckBox
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox13 As DorleVo.DmsCheckBox
    Friend WithEvents cbIncVATStatus As DorleVo.DmsCheckBox
End Class
