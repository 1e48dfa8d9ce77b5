<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleKeys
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicleKeys))
        Me.DmsLabel25 = New DorleVo.DmsLabel()
        Me.DmsTextBox87 = New DorleVo.DmsTextBox()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.Label72 = New DorleVo.DmsLabel()
        Me.Label73 = New DorleVo.DmsLabel()
        Me.Label74 = New DorleVo.DmsLabel()
        Me.Label75 = New DorleVo.DmsLabel()
        Me.Label76 = New DorleVo.DmsLabel()
        Me.Label77 = New DorleVo.DmsLabel()
        Me.Label78 = New DorleVo.DmsLabel()
        Me.Label79 = New DorleVo.DmsLabel()
        Me.Label80 = New DorleVo.DmsLabel()
        Me.Label81 = New DorleVo.DmsLabel()
        Me.DmsTextBox37 = New DorleVo.DmsTextBox()
        Me.DmsTextBox38 = New DorleVo.DmsTextBox()
        Me.DmsTextBox39 = New DorleVo.DmsTextBox()
        Me.DmsTextBox49 = New DorleVo.DmsTextBox()
        Me.DmsTextBox50 = New DorleVo.DmsTextBox()
        Me.DmsTextBox51 = New DorleVo.DmsTextBox()
        Me.DmsTextBox52 = New DorleVo.DmsTextBox()
        Me.DmsTextBox53 = New DorleVo.DmsTextBox()
        Me.DmsTextBox54 = New DorleVo.DmsTextBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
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
        'DmsLabel25
        '
        Me.DmsLabel25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel25.ImageAlign = Nothing
        Me.DmsLabel25.Location = New System.Drawing.Point(48, 346)
        Me.DmsLabel25.Name = "DmsLabel25"
        Me.DmsLabel25.Size = New System.Drawing.Size(76, 13)
        Me.DmsLabel25.TabIndex = 90
        Me.DmsLabel25.Text = "Wheel Nut code"
        Me.DmsLabel25.TextAlign = Nothing
        '
        'DmsTextBox87
        '
        Me.DmsTextBox87.AIPrompt = ""
        Me.DmsTextBox87.Amc = 50
        Me.DmsTextBox87.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox87.Appearance.Options.UseFont = True
        Me.DmsTextBox87.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox87.DmsDataControl = Nothing
        Me.DmsTextBox87.HintText = ""
        Me.DmsTextBox87.IsModified = False
        Me.DmsTextBox87.IsSage = False
        Me.DmsTextBox87.Location = New System.Drawing.Point(160, 346)
        Me.DmsTextBox87.MultiLine = False
        Me.DmsTextBox87.MultiLineSeperator = "ü"
        Me.DmsTextBox87.Name = "DmsTextBox87"
        Me.DmsTextBox87.Password = False
        Me.DmsTextBox87.ReadOnly = False
        Me.DmsTextBox87.RecordName = "Vehicle"
        Me.DmsTextBox87.SelectionStart = CType(0, Object)
        Me.DmsTextBox87.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox87.Svmc = 0
        Me.DmsTextBox87.TabIndex = 11
        Me.DmsTextBox87.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox87.Vmc = 11
        Me.DmsTextBox87.WordWrap = False
        '
        'DmsTextBox36
        '
        Me.DmsTextBox36.AIPrompt = ""
        Me.DmsTextBox36.Amc = 50
        Me.DmsTextBox36.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox36.Appearance.Options.UseFont = True
        Me.DmsTextBox36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox36.DmsDataControl = Nothing
        Me.DmsTextBox36.HintText = ""
        Me.DmsTextBox36.IsModified = False
        Me.DmsTextBox36.IsSage = False
        Me.DmsTextBox36.Location = New System.Drawing.Point(160, 316)
        Me.DmsTextBox36.MultiLine = False
        Me.DmsTextBox36.MultiLineSeperator = "ü"
        Me.DmsTextBox36.Name = "DmsTextBox36"
        Me.DmsTextBox36.Password = False
        Me.DmsTextBox36.ReadOnly = False
        Me.DmsTextBox36.RecordName = "Vehicle"
        Me.DmsTextBox36.SelectionStart = CType(0, Object)
        Me.DmsTextBox36.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox36.Svmc = 0
        Me.DmsTextBox36.TabIndex = 10
        Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox36.Vmc = 10
        Me.DmsTextBox36.WordWrap = False
        '
        'Label72
        '
        Me.Label72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label72.ImageAlign = Nothing
        Me.Label72.Location = New System.Drawing.Point(48, 316)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(72, 13)
        Me.Label72.TabIndex = 88
        Me.Label72.Text = "Audio Serial No"
        Me.Label72.TextAlign = Nothing
        '
        'Label73
        '
        Me.Label73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label73.ImageAlign = Nothing
        Me.Label73.Location = New System.Drawing.Point(48, 284)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(49, 13)
        Me.Label73.TabIndex = 87
        Me.Label73.Text = "Etch Code"
        Me.Label73.TextAlign = Nothing
        '
        'Label74
        '
        Me.Label74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label74.ImageAlign = Nothing
        Me.Label74.Location = New System.Drawing.Point(48, 252)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(78, 13)
        Me.Label74.TabIndex = 86
        Me.Label74.Text = "Telephone Code"
        Me.Label74.TextAlign = Nothing
        '
        'Label75
        '
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label75.ImageAlign = Nothing
        Me.Label75.Location = New System.Drawing.Point(48, 220)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(42, 13)
        Me.Label75.TabIndex = 85
        Me.Label75.Text = "CD Code"
        Me.Label75.TextAlign = Nothing
        '
        'Label76
        '
        Me.Label76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label76.ImageAlign = Nothing
        Me.Label76.Location = New System.Drawing.Point(48, 188)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(55, 13)
        Me.Label76.TabIndex = 84
        Me.Label76.Text = "Radio Code"
        Me.Label76.TextAlign = Nothing
        '
        'Label77
        '
        Me.Label77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label77.ImageAlign = Nothing
        Me.Label77.Location = New System.Drawing.Point(48, 156)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(43, 13)
        Me.Label77.TabIndex = 83
        Me.Label77.Text = "Boot Key"
        Me.Label77.TextAlign = Nothing
        '
        'Label78
        '
        Me.Label78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label78.ImageAlign = Nothing
        Me.Label78.Location = New System.Drawing.Point(48, 124)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(44, 13)
        Me.Label78.TabIndex = 82
        Me.Label78.Text = "Door Key"
        Me.Label78.TextAlign = Nothing
        '
        'Label79
        '
        Me.Label79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label79.ImageAlign = Nothing
        Me.Label79.Location = New System.Drawing.Point(48, 92)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(55, 13)
        Me.Label79.TabIndex = 81
        Me.Label79.Text = "Alarm Code"
        Me.Label79.TextAlign = Nothing
        '
        'Label80
        '
        Me.Label80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label80.ImageAlign = Nothing
        Me.Label80.Location = New System.Drawing.Point(48, 60)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(81, 13)
        Me.Label80.TabIndex = 80
        Me.Label80.Text = "Immobiliser Code"
        Me.Label80.TextAlign = Nothing
        '
        'Label81
        '
        Me.Label81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label81.ImageAlign = Nothing
        Me.Label81.Location = New System.Drawing.Point(48, 28)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(73, 13)
        Me.Label81.TabIndex = 79
        Me.Label81.Text = "Ignition Key No"
        Me.Label81.TextAlign = Nothing
        '
        'DmsTextBox37
        '
        Me.DmsTextBox37.AIPrompt = ""
        Me.DmsTextBox37.Amc = 50
        Me.DmsTextBox37.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox37.Appearance.Options.UseFont = True
        Me.DmsTextBox37.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox37.DmsDataControl = Nothing
        Me.DmsTextBox37.HintText = ""
        Me.DmsTextBox37.IsModified = False
        Me.DmsTextBox37.IsSage = False
        Me.DmsTextBox37.Location = New System.Drawing.Point(160, 284)
        Me.DmsTextBox37.MultiLine = False
        Me.DmsTextBox37.MultiLineSeperator = "ü"
        Me.DmsTextBox37.Name = "DmsTextBox37"
        Me.DmsTextBox37.Password = False
        Me.DmsTextBox37.ReadOnly = False
        Me.DmsTextBox37.RecordName = "Vehicle"
        Me.DmsTextBox37.SelectionStart = CType(0, Object)
        Me.DmsTextBox37.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox37.Svmc = 0
        Me.DmsTextBox37.TabIndex = 9
        Me.DmsTextBox37.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox37.Vmc = 9
        Me.DmsTextBox37.WordWrap = False
        '
        'DmsTextBox38
        '
        Me.DmsTextBox38.AIPrompt = ""
        Me.DmsTextBox38.Amc = 50
        Me.DmsTextBox38.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox38.Appearance.Options.UseFont = True
        Me.DmsTextBox38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox38.DmsDataControl = Nothing
        Me.DmsTextBox38.HintText = ""
        Me.DmsTextBox38.IsModified = False
        Me.DmsTextBox38.IsSage = False
        Me.DmsTextBox38.Location = New System.Drawing.Point(160, 252)
        Me.DmsTextBox38.MultiLine = False
        Me.DmsTextBox38.MultiLineSeperator = "ü"
        Me.DmsTextBox38.Name = "DmsTextBox38"
        Me.DmsTextBox38.Password = False
        Me.DmsTextBox38.ReadOnly = False
        Me.DmsTextBox38.RecordName = "Vehicle"
        Me.DmsTextBox38.SelectionStart = CType(0, Object)
        Me.DmsTextBox38.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox38.Svmc = 0
        Me.DmsTextBox38.TabIndex = 8
        Me.DmsTextBox38.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox38.Vmc = 8
        Me.DmsTextBox38.WordWrap = False
        '
        'DmsTextBox39
        '
        Me.DmsTextBox39.AIPrompt = ""
        Me.DmsTextBox39.Amc = 50
        Me.DmsTextBox39.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox39.Appearance.Options.UseFont = True
        Me.DmsTextBox39.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox39.DmsDataControl = Nothing
        Me.DmsTextBox39.HintText = ""
        Me.DmsTextBox39.IsModified = False
        Me.DmsTextBox39.IsSage = False
        Me.DmsTextBox39.Location = New System.Drawing.Point(160, 220)
        Me.DmsTextBox39.MultiLine = False
        Me.DmsTextBox39.MultiLineSeperator = "ü"
        Me.DmsTextBox39.Name = "DmsTextBox39"
        Me.DmsTextBox39.Password = False
        Me.DmsTextBox39.ReadOnly = False
        Me.DmsTextBox39.RecordName = "Vehicle"
        Me.DmsTextBox39.SelectionStart = CType(0, Object)
        Me.DmsTextBox39.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox39.Svmc = 0
        Me.DmsTextBox39.TabIndex = 7
        Me.DmsTextBox39.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox39.Vmc = 7
        Me.DmsTextBox39.WordWrap = False
        '
        'DmsTextBox49
        '
        Me.DmsTextBox49.AIPrompt = ""
        Me.DmsTextBox49.Amc = 50
        Me.DmsTextBox49.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox49.Appearance.Options.UseFont = True
        Me.DmsTextBox49.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox49.DmsDataControl = Nothing
        Me.DmsTextBox49.HintText = ""
        Me.DmsTextBox49.IsModified = False
        Me.DmsTextBox49.IsSage = False
        Me.DmsTextBox49.Location = New System.Drawing.Point(160, 188)
        Me.DmsTextBox49.MultiLine = False
        Me.DmsTextBox49.MultiLineSeperator = "ü"
        Me.DmsTextBox49.Name = "DmsTextBox49"
        Me.DmsTextBox49.Password = False
        Me.DmsTextBox49.ReadOnly = False
        Me.DmsTextBox49.RecordName = "Vehicle"
        Me.DmsTextBox49.SelectionStart = CType(0, Object)
        Me.DmsTextBox49.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox49.Svmc = 0
        Me.DmsTextBox49.TabIndex = 6
        Me.DmsTextBox49.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox49.Vmc = 6
        Me.DmsTextBox49.WordWrap = False
        '
        'DmsTextBox50
        '
        Me.DmsTextBox50.AIPrompt = ""
        Me.DmsTextBox50.Amc = 50
        Me.DmsTextBox50.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox50.Appearance.Options.UseFont = True
        Me.DmsTextBox50.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox50.DmsDataControl = Nothing
        Me.DmsTextBox50.HintText = ""
        Me.DmsTextBox50.IsModified = False
        Me.DmsTextBox50.IsSage = False
        Me.DmsTextBox50.Location = New System.Drawing.Point(160, 156)
        Me.DmsTextBox50.MultiLine = False
        Me.DmsTextBox50.MultiLineSeperator = "ü"
        Me.DmsTextBox50.Name = "DmsTextBox50"
        Me.DmsTextBox50.Password = False
        Me.DmsTextBox50.ReadOnly = False
        Me.DmsTextBox50.RecordName = "Vehicle"
        Me.DmsTextBox50.SelectionStart = CType(0, Object)
        Me.DmsTextBox50.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox50.Svmc = 0
        Me.DmsTextBox50.TabIndex = 5
        Me.DmsTextBox50.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox50.Vmc = 5
        Me.DmsTextBox50.WordWrap = False
        '
        'DmsTextBox51
        '
        Me.DmsTextBox51.AIPrompt = ""
        Me.DmsTextBox51.Amc = 50
        Me.DmsTextBox51.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox51.Appearance.Options.UseFont = True
        Me.DmsTextBox51.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox51.DmsDataControl = Nothing
        Me.DmsTextBox51.HintText = ""
        Me.DmsTextBox51.IsModified = False
        Me.DmsTextBox51.IsSage = False
        Me.DmsTextBox51.Location = New System.Drawing.Point(160, 124)
        Me.DmsTextBox51.MultiLine = False
        Me.DmsTextBox51.MultiLineSeperator = "ü"
        Me.DmsTextBox51.Name = "DmsTextBox51"
        Me.DmsTextBox51.Password = False
        Me.DmsTextBox51.ReadOnly = False
        Me.DmsTextBox51.RecordName = "Vehicle"
        Me.DmsTextBox51.SelectionStart = CType(0, Object)
        Me.DmsTextBox51.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox51.Svmc = 0
        Me.DmsTextBox51.TabIndex = 4
        Me.DmsTextBox51.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox51.Vmc = 4
        Me.DmsTextBox51.WordWrap = False
        '
        'DmsTextBox52
        '
        Me.DmsTextBox52.AIPrompt = ""
        Me.DmsTextBox52.Amc = 50
        Me.DmsTextBox52.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox52.Appearance.Options.UseFont = True
        Me.DmsTextBox52.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox52.DmsDataControl = Nothing
        Me.DmsTextBox52.HintText = ""
        Me.DmsTextBox52.IsModified = False
        Me.DmsTextBox52.IsSage = False
        Me.DmsTextBox52.Location = New System.Drawing.Point(160, 92)
        Me.DmsTextBox52.MultiLine = False
        Me.DmsTextBox52.MultiLineSeperator = "ü"
        Me.DmsTextBox52.Name = "DmsTextBox52"
        Me.DmsTextBox52.Password = False
        Me.DmsTextBox52.ReadOnly = False
        Me.DmsTextBox52.RecordName = "Vehicle"
        Me.DmsTextBox52.SelectionStart = CType(0, Object)
        Me.DmsTextBox52.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox52.Svmc = 0
        Me.DmsTextBox52.TabIndex = 3
        Me.DmsTextBox52.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox52.Vmc = 3
        Me.DmsTextBox52.WordWrap = False
        '
        'DmsTextBox53
        '
        Me.DmsTextBox53.AIPrompt = ""
        Me.DmsTextBox53.Amc = 50
        Me.DmsTextBox53.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox53.Appearance.Options.UseFont = True
        Me.DmsTextBox53.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox53.DmsDataControl = Nothing
        Me.DmsTextBox53.HintText = ""
        Me.DmsTextBox53.IsModified = False
        Me.DmsTextBox53.IsSage = False
        Me.DmsTextBox53.Location = New System.Drawing.Point(160, 60)
        Me.DmsTextBox53.MultiLine = False
        Me.DmsTextBox53.MultiLineSeperator = "ü"
        Me.DmsTextBox53.Name = "DmsTextBox53"
        Me.DmsTextBox53.Password = False
        Me.DmsTextBox53.ReadOnly = False
        Me.DmsTextBox53.RecordName = "Vehicle"
        Me.DmsTextBox53.SelectionStart = CType(0, Object)
        Me.DmsTextBox53.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox53.Svmc = 0
        Me.DmsTextBox53.TabIndex = 2
        Me.DmsTextBox53.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox53.Vmc = 2
        Me.DmsTextBox53.WordWrap = False
        '
        'DmsTextBox54
        '
        Me.DmsTextBox54.AIPrompt = ""
        Me.DmsTextBox54.Amc = 50
        Me.DmsTextBox54.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox54.Appearance.Options.UseFont = True
        Me.DmsTextBox54.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox54.DmsDataControl = Nothing
        Me.DmsTextBox54.HintText = ""
        Me.DmsTextBox54.IsModified = False
        Me.DmsTextBox54.IsSage = False
        Me.DmsTextBox54.Location = New System.Drawing.Point(160, 28)
        Me.DmsTextBox54.MultiLine = False
        Me.DmsTextBox54.MultiLineSeperator = "ü"
        Me.DmsTextBox54.Name = "DmsTextBox54"
        Me.DmsTextBox54.Password = False
        Me.DmsTextBox54.ReadOnly = False
        Me.DmsTextBox54.RecordName = "Vehicle"
        Me.DmsTextBox54.SelectionStart = CType(0, Object)
        Me.DmsTextBox54.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox54.Svmc = 0
        Me.DmsTextBox54.TabIndex = 1
        Me.DmsTextBox54.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox54.Vmc = 1
        Me.DmsTextBox54.WordWrap = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseBorderColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.DmsButton1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton1.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = True
        Me.DmsButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DmsButton1.Location = New System.Drawing.Point(286, 378)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(97, 47)
        Me.DmsButton1.TabIndex = 91
        Me.DmsButton1.Text = "Close"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'frmVehicleKeys
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(395, 450)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsLabel25)
        Me.Controls.Add(Me.DmsTextBox87)
        Me.Controls.Add(Me.DmsTextBox36)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.DmsTextBox37)
        Me.Controls.Add(Me.DmsTextBox38)
        Me.Controls.Add(Me.DmsTextBox39)
        Me.Controls.Add(Me.DmsTextBox49)
        Me.Controls.Add(Me.DmsTextBox50)
        Me.Controls.Add(Me.DmsTextBox51)
        Me.Controls.Add(Me.DmsTextBox52)
        Me.Controls.Add(Me.DmsTextBox53)
        Me.Controls.Add(Me.DmsTextBox54)
        Me.IconOptions.Icon = CType(resources.GetObject("frmVehicleKeys.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmVehicleKeys.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmVehicleKeys"
        Me.Text = "Vehicle Keys [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.DmsTextBox54, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox53, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox52, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox51, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox50, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox49, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox39, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox38, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox37, 0)
        Me.Controls.SetChildIndex(Me.Label81, 0)
        Me.Controls.SetChildIndex(Me.Label80, 0)
        Me.Controls.SetChildIndex(Me.Label79, 0)
        Me.Controls.SetChildIndex(Me.Label78, 0)
        Me.Controls.SetChildIndex(Me.Label77, 0)
        Me.Controls.SetChildIndex(Me.Label76, 0)
        Me.Controls.SetChildIndex(Me.Label75, 0)
        Me.Controls.SetChildIndex(Me.Label74, 0)
        Me.Controls.SetChildIndex(Me.Label73, 0)
        Me.Controls.SetChildIndex(Me.Label72, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox36, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox87, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel25, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsLabel25 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox87 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox36 As DorleVo.DmsTextBox
    Friend WithEvents Label72 As DorleVo.DmsLabel
    Friend WithEvents Label73 As DorleVo.DmsLabel
    Friend WithEvents Label74 As DorleVo.DmsLabel
    Friend WithEvents Label75 As DorleVo.DmsLabel
    Friend WithEvents Label76 As DorleVo.DmsLabel
    Friend WithEvents Label77 As DorleVo.DmsLabel
    Friend WithEvents Label78 As DorleVo.DmsLabel
    Friend WithEvents Label79 As DorleVo.DmsLabel
    Friend WithEvents Label80 As DorleVo.DmsLabel
    Friend WithEvents Label81 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox37 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox38 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox39 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox49 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox50 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox51 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox52 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox53 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox54 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
End Class
