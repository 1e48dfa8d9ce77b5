Partial Class VehicleExtendedInformationControl
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.SimpleLabelItem24.Name = "SimpleLabelItem14"
        Me.SimpleLabelItem24.Size = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem24.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem24.Text = "Manufactured Year"
        Me.SimpleLabelItem24.TextSize = New System.Drawing.Size(92, 13)
        Me.SimpleLabelItem25.AllowHotTrack = False
        Me.SimpleLabelItem25.Location = New System.Drawing.Point(0, 192)
        Me.SimpleLabelItem25.MaxSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem25.MinSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem25.Name = "SimpleLabelItem25"
        Me.SimpleLabelItem25.Size = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem25.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem25.Text = "Country"
        Me.SimpleLabelItem25.TextSize = New System.Drawing.Size(92, 13)
        Me.LayoutControlItem10.Control = Me.DmsTextBox10
        Me.LayoutControlItem10.Location = New System.Drawing.Point(118, 72)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        Me.LayoutControlItem12.Control = Me.DmsTextBox12
        Me.LayoutControlItem12.Location = New System.Drawing.Point(118, 96)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        Me.LayoutControlItem13.Control = Me.DmsTextBox13
        Me.LayoutControlItem13.Location = New System.Drawing.Point(118, 120)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        Me.LayoutControlItem16.Control = Me.DmsTextBox16
        Me.LayoutControlItem16.Location = New System.Drawing.Point(118, 144)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        Me.LayoutControlItem17.Control = Me.DmsTextBox17
        Me.LayoutControlItem17.Location = New System.Drawing.Point(118, 168)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        Me.SimpleLabelItem34.AllowHotTrack = False
        Me.SimpleLabelItem34.Location = New System.Drawing.Point(0, 48)
        Me.SimpleLabelItem34.MaxSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem34.MinSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem34.Name = "SimpleLabelItem34"
        Me.SimpleLabelItem34.Size = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem34.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem34.Text = "Doors"
        Me.SimpleLabelItem34.TextSize = New System.Drawing.Size(92, 13)
        Me.LayoutControlItem27.Control = Me.DmsTextBox26
        Me.LayoutControlItem27.Location = New System.Drawing.Point(118, 48)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextVisible = False
        Me.LayoutControlItem20.Control = Me.DmsTextBox32
        Me.LayoutControlItem20.Location = New System.Drawing.Point(118, 192)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        Me.SimpleLabelItem57.AllowHotTrack = False
        Me.SimpleLabelItem57.Location = New System.Drawing.Point(0, 216)
        Me.SimpleLabelItem57.MaxSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem57.MinSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem57.Name = "SimpleLabelItem57"
        Me.SimpleLabelItem57.Size = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem57.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem57.Text = "Vehicle Type"
        Me.SimpleLabelItem57.TextSize = New System.Drawing.Size(92, 13)
        Me.SimpleLabelItem58.AllowHotTrack = False
        Me.SimpleLabelItem58.Location = New System.Drawing.Point(0, 240)
        Me.SimpleLabelItem58.MaxSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem58.MinSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem58.Name = "SimpleLabelItem58"
        Me.SimpleLabelItem58.Size = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem58.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem58.Text = "Body Type"
        Me.SimpleLabelItem58.TextSize = New System.Drawing.Size(92, 13)
        Me.LayoutControlItem57.Control = Me.DmsTextBox57
        Me.LayoutControlItem57.Location = New System.Drawing.Point(118, 216)
        Me.LayoutControlItem57.Name = "LayoutControlItem57"
        Me.LayoutControlItem57.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem57.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem57.TextVisible = False
        Me.LayoutControlItem58.Control = Me.DmsTextBox58
        Me.LayoutControlItem58.Location = New System.Drawing.Point(118, 240)
        Me.LayoutControlItem58.Name = "LayoutControlItem58"
        Me.LayoutControlItem58.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem58.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem58.TextVisible = False
        Me.SimpleLabelItem67.AllowHotTrack = False
        Me.SimpleLabelItem67.Location = New System.Drawing.Point(0, 264)
        Me.SimpleLabelItem67.MaxSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem67.MinSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem67.Name = "SimpleLabelItem67"
        Me.SimpleLabelItem67.Size = New System.Drawing.Size(118, 28)
        Me.SimpleLabelItem67.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem67.Text = "Plate"
        Me.SimpleLabelItem67.TextSize = New System.Drawing.Size(92, 13)
        Me.LayoutControlItem67.Control = Me.DmsTextBox67
        Me.LayoutControlItem67.Location = New System.Drawing.Point(118, 264)
        Me.LayoutControlItem67.Name = "LayoutControlItem67"
        Me.LayoutControlItem67.Size = New System.Drawing.Size(104, 28)
        Me.LayoutControlItem67.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem67.TextVisible = False
        Me.GroupControl5.Controls.Add(Me.LayoutControl5)
        Me.GroupControl5.Location = New System.Drawing.Point(540, 11)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(246, 503)
        Me.GroupControl5.TabIndex = 9
        Me.GroupControl5.Text = "Engine"
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox66)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox65)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox63)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox39)
		Me.LayoutControl5.Controls.Add(Me.DmsTextBox38)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox36)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox43)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox42)
		Me.LayoutControl5.Controls.Add(Me.DmsTextBox40)
		Me.LayoutControl5.Controls.Add(Me.DmsTextBox34)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox33)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox18)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox19)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox20)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox21)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox22)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox23)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox24)
        Me.LayoutControl5.Controls.Add(Me.DmsTextBox25)
        Me.LayoutControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl5.Location = New System.Drawing.Point(2, 23)
        Me.LayoutControl5.Name = "LayoutControl5"
        Me.LayoutControl5.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2232, 0, 650, 400)
        Me.LayoutControl5.Root = Me.LayoutControlGroup4
        Me.LayoutControl5.Size = New System.Drawing.Size(242, 478)
        Me.LayoutControl5.TabIndex = 0
		Me.LayoutControl5.Text = "LayoutControl5"
		Me.DmsTextBox66.Amc = 88
		Me.DmsTextBox66.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox66.DmsDataControl = Nothing
		Me.DmsTextBox66.IsModified = False
		Me.DmsTextBox66.IsSage = False
		Me.DmsTextBox66.Location = New System.Drawing.Point(128, 444)
		Me.DmsTextBox66.MultiLine = False
		Me.DmsTextBox66.MultiLineSeperator = "ü"
		Me.DmsTextBox66.Name = "DmsTextBox66"
		Me.DmsTextBox66.Password = False
		Me.DmsTextBox66.RecordName = "ExtendedInfo"
		Me.DmsTextBox66.SelectionStart = 0
		Me.DmsTextBox66.Size = New System.Drawing.Size(102, 22)
		Me.DmsTextBox66.Svmc = 0
		Me.DmsTextBox66.TabIndex = 20
		Me.DmsTextBox66.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox66.Vmc = 0
		'
		'DmsTextBox65
		'
		Me.DmsTextBox65.Amc = 87
		Me.DmsTextBox65.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox65.DmsDataControl = Nothing
		Me.DmsTextBox65.IsModified = False
		Me.DmsTextBox65.IsSage = False
		Me.DmsTextBox65.Location = New System.Drawing.Point(128, 420)
		Me.DmsTextBox65.MultiLine = False
		Me.DmsTextBox65.MultiLineSeperator = "ü"
		Me.DmsTextBox65.Name = "DmsTextBox65"
		Me.DmsTextBox65.Password = False
		Me.DmsTextBox65.RecordName = "ExtendedInfo"
		Me.DmsTextBox65.SelectionStart = 0
		Me.DmsTextBox65.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox65.Svmc = 0
		Me.DmsTextBox65.TabIndex = 19
		Me.DmsTextBox65.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox65.Vmc = 0
		'
		'DmsTextBox63
		'
		Me.DmsTextBox63.Amc = 86
		Me.DmsTextBox63.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox63.DmsDataControl = Nothing
		Me.DmsTextBox63.IsModified = False
		Me.DmsTextBox63.IsSage = False
		Me.DmsTextBox63.Location = New System.Drawing.Point(128, 396)
		Me.DmsTextBox63.MultiLine = False
		Me.DmsTextBox63.MultiLineSeperator = "ü"
		Me.DmsTextBox63.Name = "DmsTextBox63"
		Me.DmsTextBox63.Password = False
		Me.DmsTextBox63.RecordName = "ExtendedInfo"
		Me.DmsTextBox63.SelectionStart = 0
		Me.DmsTextBox63.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox63.Svmc = 0
		Me.DmsTextBox63.TabIndex = 18
		Me.DmsTextBox63.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox63.Vmc = 0
		'
		'DmsTextBox39
		'
		Me.DmsTextBox39.Amc = 83
		Me.DmsTextBox39.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox39.DmsDataControl = Nothing
		Me.DmsTextBox39.IsModified = False
		Me.DmsTextBox39.IsSage = False
		Me.DmsTextBox39.Location = New System.Drawing.Point(128, 372)
		Me.DmsTextBox39.MultiLine = False
		Me.DmsTextBox39.MultiLineSeperator = "ü"
		Me.DmsTextBox39.Name = "DmsTextBox39"
		Me.DmsTextBox39.Password = False
		Me.DmsTextBox39.RecordName = "ExtendedInfo"
		Me.DmsTextBox39.SelectionStart = 0
		Me.DmsTextBox39.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox39.Svmc = 0
		Me.DmsTextBox39.TabIndex = 17
		Me.DmsTextBox39.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox39.Vmc = 0
		'
		'DmsTextBox38
		'
		Me.DmsTextBox38.Amc = 54
		Me.DmsTextBox38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox38.DmsDataControl = Nothing
		Me.DmsTextBox38.IsModified = False
		Me.DmsTextBox38.IsSage = False
		Me.DmsTextBox38.Location = New System.Drawing.Point(128, 348)
		Me.DmsTextBox38.MultiLine = False
		Me.DmsTextBox38.MultiLineSeperator = "ü"
		Me.DmsTextBox38.Name = "DmsTextBox38"
		Me.DmsTextBox38.Password = False
		Me.DmsTextBox38.RecordName = "ExtendedInfo"
		Me.DmsTextBox38.SelectionStart = 0
		Me.DmsTextBox38.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox38.Svmc = 0
		Me.DmsTextBox38.TabIndex = 16
		Me.DmsTextBox38.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox38.Vmc = 0
		'
		'DmsTextBox36
		'
		Me.DmsTextBox36.Amc = 81
		Me.DmsTextBox36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox36.DmsDataControl = Nothing
		Me.DmsTextBox36.IsModified = False
		Me.DmsTextBox36.IsSage = False
		Me.DmsTextBox36.Location = New System.Drawing.Point(128, 324)
		Me.DmsTextBox36.MultiLine = False
		Me.DmsTextBox36.MultiLineSeperator = "ü"
		Me.DmsTextBox36.Name = "DmsTextBox36"
		Me.DmsTextBox36.Password = False
		Me.DmsTextBox36.RecordName = "ExtendedInfo"
		Me.DmsTextBox36.SelectionStart = 0
		Me.DmsTextBox36.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox36.Svmc = 0
		Me.DmsTextBox36.TabIndex = 15
		Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox36.Vmc = 0
		'
		'DmsTextBox43
		'
		Me.DmsTextBox43.Amc = 76
		Me.DmsTextBox43.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox43.DmsDataControl = Nothing
		Me.DmsTextBox43.IsModified = False
		Me.DmsTextBox43.IsSage = False
		Me.DmsTextBox43.Location = New System.Drawing.Point(128, 300)
		Me.DmsTextBox43.MultiLine = False
		Me.DmsTextBox43.MultiLineSeperator = "ü"
		Me.DmsTextBox43.Name = "DmsTextBox43"
		Me.DmsTextBox43.Password = False
		Me.DmsTextBox43.RecordName = "ExtendedInfo"
		Me.DmsTextBox43.SelectionStart = 0
		Me.DmsTextBox43.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox43.Svmc = 0
		Me.DmsTextBox43.TabIndex = 14
		Me.DmsTextBox43.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox43.Vmc = 0
		'
		'DmsTextBox42
		'
		Me.DmsTextBox42.Amc = 75
		Me.DmsTextBox42.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox42.DmsDataControl = Nothing
		Me.DmsTextBox42.IsModified = False
		Me.DmsTextBox42.IsSage = False
		Me.DmsTextBox42.Location = New System.Drawing.Point(128, 276)
		Me.DmsTextBox42.MultiLine = False
		Me.DmsTextBox42.MultiLineSeperator = "ü"
		Me.DmsTextBox42.Name = "DmsTextBox42"
		Me.DmsTextBox42.Password = False
		Me.DmsTextBox42.RecordName = "ExtendedInfo"
		Me.DmsTextBox42.SelectionStart = 0
		Me.DmsTextBox42.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox42.Svmc = 0
		Me.DmsTextBox42.TabIndex = 13
		Me.DmsTextBox42.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox42.Vmc = 0
		'
		'DmsTextBox40
		'
		Me.DmsTextBox40.Amc = 74
		Me.DmsTextBox40.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox40.DmsDataControl = Nothing
		Me.DmsTextBox40.IsModified = False
		Me.DmsTextBox40.IsSage = False
		Me.DmsTextBox40.Location = New System.Drawing.Point(128, 252)
		Me.DmsTextBox40.MultiLine = False
		Me.DmsTextBox40.MultiLineSeperator = "ü"
		Me.DmsTextBox40.Name = "DmsTextBox40"
		Me.DmsTextBox40.Password = False
		Me.DmsTextBox40.RecordName = "ExtendedInfo"
		Me.DmsTextBox40.SelectionStart = 0
		Me.DmsTextBox40.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox40.Svmc = 0
		Me.DmsTextBox40.TabIndex = 12
		Me.DmsTextBox40.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox40.Vmc = 0
		'
		'DmsTextBox34
		'
		Me.DmsTextBox34.Amc = 48
		Me.DmsTextBox34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox34.DmsDataControl = Nothing
		Me.DmsTextBox34.Enabled = False
		Me.DmsTextBox34.IsModified = False
		Me.DmsTextBox34.IsSage = False
		Me.DmsTextBox34.Location = New System.Drawing.Point(128, 228)
		Me.DmsTextBox34.MultiLine = False
		Me.DmsTextBox34.MultiLineSeperator = "ü"
		Me.DmsTextBox34.Name = "DmsTextBox34"
		Me.DmsTextBox34.Password = False
		Me.DmsTextBox34.RecordName = "ExtendedInfo"
		Me.DmsTextBox34.SelectionStart = 0
		Me.DmsTextBox34.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox34.Svmc = 0
		Me.DmsTextBox34.TabIndex = 10
		Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox34.Vmc = 0
		'
		'DmsTextBox33
		'
		Me.DmsTextBox33.Amc = 34
		Me.DmsTextBox33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox33.DmsDataControl = Nothing
		Me.DmsTextBox33.Enabled = False
		Me.DmsTextBox33.IsModified = False
		Me.DmsTextBox33.IsSage = False
		Me.DmsTextBox33.Location = New System.Drawing.Point(128, 108)
		Me.DmsTextBox33.MultiLine = False
		Me.DmsTextBox33.MultiLineSeperator = "ü"
		Me.DmsTextBox33.Name = "DmsTextBox33"
		Me.DmsTextBox33.Password = False
		Me.DmsTextBox33.RecordName = "ExtendedInfo"
		Me.DmsTextBox33.SelectionStart = 0
		Me.DmsTextBox33.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox33.Svmc = 0
		Me.DmsTextBox33.TabIndex = 10
		Me.DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox33.Vmc = 0
		'
		'DmsTextBox18
		'
		Me.DmsTextBox18.Amc = 46
		Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox18.DmsDataControl = Nothing
		Me.DmsTextBox18.Enabled = False
		Me.DmsTextBox18.IsModified = False
		Me.DmsTextBox18.IsSage = False
		Me.DmsTextBox18.Location = New System.Drawing.Point(128, 180)
		Me.DmsTextBox18.MultiLine = False
		Me.DmsTextBox18.MultiLineSeperator = "ü"
		Me.DmsTextBox18.Name = "DmsTextBox18"
		Me.DmsTextBox18.Password = False
		Me.DmsTextBox18.RecordName = "ExtendedInfo"
		Me.DmsTextBox18.SelectionStart = 0
		Me.DmsTextBox18.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox18.Svmc = 0
		Me.DmsTextBox18.TabIndex = 9
		Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox18.Vmc = 0
		'
		'DmsTextBox19
		'
		Me.DmsTextBox19.Amc = 16
		Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox19.DmsDataControl = Nothing
		Me.DmsTextBox19.Enabled = False
		Me.DmsTextBox19.IsModified = False
		Me.DmsTextBox19.IsSage = False
		Me.DmsTextBox19.Location = New System.Drawing.Point(128, 156)
		Me.DmsTextBox19.MultiLine = False
		Me.DmsTextBox19.MultiLineSeperator = "ü"
		Me.DmsTextBox19.Name = "DmsTextBox19"
		Me.DmsTextBox19.Password = False
		Me.DmsTextBox19.RecordName = "ExtendedInfo"
		Me.DmsTextBox19.SelectionStart = 0
		Me.DmsTextBox19.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox19.Svmc = 0
		Me.DmsTextBox19.TabIndex = 9
		Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox19.Vmc = 0
		'
		'DmsTextBox20
		'
		Me.DmsTextBox20.Amc = 19
		Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox20.DmsDataControl = Nothing
		Me.DmsTextBox20.Enabled = False
		Me.DmsTextBox20.IsModified = False
		Me.DmsTextBox20.IsSage = False
		Me.DmsTextBox20.Location = New System.Drawing.Point(128, 132)
		Me.DmsTextBox20.MultiLine = False
		Me.DmsTextBox20.MultiLineSeperator = "ü"
		Me.DmsTextBox20.Name = "DmsTextBox20"
		Me.DmsTextBox20.Password = False
		Me.DmsTextBox20.RecordName = "ExtendedInfo"
		Me.DmsTextBox20.SelectionStart = 0
		Me.DmsTextBox20.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox20.Svmc = 0
		Me.DmsTextBox20.TabIndex = 9
		Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox20.Vmc = 0
		'
		'DmsTextBox21
		'
		Me.DmsTextBox21.Amc = 14
		Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox21.DmsDataControl = Nothing
		Me.DmsTextBox21.Enabled = False
		Me.DmsTextBox21.IsModified = False
		Me.DmsTextBox21.IsSage = False
		Me.DmsTextBox21.Location = New System.Drawing.Point(128, 84)
		Me.DmsTextBox21.MultiLine = False
		Me.DmsTextBox21.MultiLineSeperator = "ü"
		Me.DmsTextBox21.Name = "DmsTextBox21"
		Me.DmsTextBox21.Password = False
		Me.DmsTextBox21.RecordName = "ExtendedInfo"
		Me.DmsTextBox21.SelectionStart = 0
		Me.DmsTextBox21.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox21.Svmc = 0
		Me.DmsTextBox21.TabIndex = 9
		Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox21.Vmc = 0
		'
		'DmsTextBox22
		'
		Me.DmsTextBox22.Amc = 5
		Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox22.DmsDataControl = Nothing
		Me.DmsTextBox22.Enabled = False
		Me.DmsTextBox22.IsModified = False
		Me.DmsTextBox22.IsSage = False
		Me.DmsTextBox22.Location = New System.Drawing.Point(128, 60)
		Me.DmsTextBox22.MultiLine = False
		Me.DmsTextBox22.MultiLineSeperator = "ü"
		Me.DmsTextBox22.Name = "DmsTextBox22"
		Me.DmsTextBox22.Password = False
		Me.DmsTextBox22.RecordName = "ExtendedInfo"
		Me.DmsTextBox22.SelectionStart = 0
		Me.DmsTextBox22.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox22.Svmc = 0
		Me.DmsTextBox22.TabIndex = 9
		Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox22.Vmc = 0
		'
		'DmsTextBox23
		'
		Me.DmsTextBox23.Amc = 47
		Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox23.DmsDataControl = Nothing
		Me.DmsTextBox23.Enabled = False
		Me.DmsTextBox23.IsModified = False
		Me.DmsTextBox23.IsSage = False
		Me.DmsTextBox23.Location = New System.Drawing.Point(128, 204)
		Me.DmsTextBox23.MultiLine = False
		Me.DmsTextBox23.MultiLineSeperator = "ü"
		Me.DmsTextBox23.Name = "DmsTextBox23"
		Me.DmsTextBox23.Password = False
		Me.DmsTextBox23.RecordName = "ExtendedInfo"
		Me.DmsTextBox23.SelectionStart = 0
		Me.DmsTextBox23.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox23.Svmc = 0
		Me.DmsTextBox23.TabIndex = 11
		Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox23.Vmc = 0
		'
		'DmsTextBox24
		'
		Me.DmsTextBox24.Amc = 3
		Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox24.DmsDataControl = Nothing
		Me.DmsTextBox24.Enabled = False
		Me.DmsTextBox24.IsModified = False
		Me.DmsTextBox24.IsSage = False
		Me.DmsTextBox24.Location = New System.Drawing.Point(128, 12)
		Me.DmsTextBox24.MultiLine = False
		Me.DmsTextBox24.MultiLineSeperator = "ü"
		Me.DmsTextBox24.Name = "DmsTextBox24"
		Me.DmsTextBox24.Password = False
		Me.DmsTextBox24.RecordName = "ExtendedInfo"
		Me.DmsTextBox24.SelectionStart = 0
		Me.DmsTextBox24.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox24.Svmc = 0
		Me.DmsTextBox24.TabIndex = 6
		Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox24.Vmc = 0
		'
		'DmsTextBox25
		'
		Me.DmsTextBox25.Amc = 4
		Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox25.DmsDataControl = Nothing
		Me.DmsTextBox25.Enabled = False
		Me.DmsTextBox25.IsModified = False
		Me.DmsTextBox25.IsSage = False
		Me.DmsTextBox25.Location = New System.Drawing.Point(128, 36)
		Me.DmsTextBox25.MultiLine = False
		Me.DmsTextBox25.MultiLineSeperator = "ü"
		Me.DmsTextBox25.Name = "DmsTextBox25"
		Me.DmsTextBox25.Password = False
		Me.DmsTextBox25.RecordName = "ExtendedInfo"
		Me.DmsTextBox25.SelectionStart = 0
		Me.DmsTextBox25.Size = New System.Drawing.Size(102, 20)
		Me.DmsTextBox25.Svmc = 0
		Me.DmsTextBox25.TabIndex = 5
		Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.String
		Me.DmsTextBox25.Vmc = 0
		'
		'LayoutControlGroup4
		'
		Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
		Me.LayoutControlGroup4.GroupBordersVisible = False
		Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.SimpleLabelItem26, Me.SimpleLabelItem27, Me.LayoutControlItem18, Me.LayoutControlItem19, Me.SimpleLabelItem28, Me.SimpleLabelItem29, Me.SimpleLabelItem30, Me.SimpleLabelItem31, Me.SimpleLabelItem32, Me.SimpleLabelItem33, Me.LayoutControlItem21, Me.LayoutControlItem22, Me.LayoutControlItem23, Me.LayoutControlItem24, Me.LayoutControlItem25, Me.LayoutControlItem26, Me.SimpleLabelItem36, Me.SimpleLabelItem37, Me.LayoutControlItem33, Me.LayoutControlItem34, Me.SimpleLabelItem42, Me.LayoutControlItem44, Me.SimpleLabelItem45, Me.LayoutControlItem45, Me.SimpleLabelItem46, Me.LayoutControlItem46, Me.SimpleLabelItem18, Me.LayoutControlItem37, Me.SimpleLabelItem38, Me.LayoutControlItem38, Me.SimpleLabelItem39, Me.LayoutControlItem39, Me.SimpleLabelItem64, Me.SimpleLabelItem65, Me.SimpleLabelItem66, Me.LayoutControlItem64, Me.LayoutControlItem65, Me.LayoutControlItem66})
		Me.LayoutControlGroup4.Name = "Root"
		Me.LayoutControlGroup4.Size = New System.Drawing.Size(242, 478)
		Me.LayoutControlGroup4.TextVisible = False
		'
		'SimpleLabelItem26
		'
		Me.SimpleLabelItem26.AllowHotTrack = False
		Me.SimpleLabelItem26.Location = New System.Drawing.Point(0, 0)
		Me.SimpleLabelItem26.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem26.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem26.Name = "SimpleLabelItem2"
		Me.SimpleLabelItem26.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem26.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem26.Text = "Engine Size cc"
		Me.SimpleLabelItem26.TextSize = New System.Drawing.Size(94, 13)
		'
		'SimpleLabelItem27
		'
		Me.SimpleLabelItem27.AllowHotTrack = False
		Me.SimpleLabelItem27.Location = New System.Drawing.Point(0, 24)
		Me.SimpleLabelItem27.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem27.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem27.Name = "SimpleLabelItem3"
		Me.SimpleLabelItem27.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem27.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem27.Text = "Cylinders"
		Me.SimpleLabelItem27.TextSize = New System.Drawing.Size(94, 13)
		'
		'LayoutControlItem18
		'
		Me.LayoutControlItem18.Control = Me.DmsTextBox24
		Me.LayoutControlItem18.Location = New System.Drawing.Point(116, 0)
		Me.LayoutControlItem18.Name = "LayoutControlItem3"
		Me.LayoutControlItem18.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem18.TextVisible = False
		'
		'LayoutControlItem19
		'
		Me.LayoutControlItem19.Control = Me.DmsTextBox25
		Me.LayoutControlItem19.Location = New System.Drawing.Point(116, 24)
		Me.LayoutControlItem19.Name = "LayoutControlItem2"
		Me.LayoutControlItem19.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem19.TextVisible = False
		'
		'SimpleLabelItem28
		'
		Me.SimpleLabelItem28.AllowHotTrack = False
		Me.SimpleLabelItem28.Location = New System.Drawing.Point(0, 120)
		Me.SimpleLabelItem28.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem28.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem28.Name = "SimpleLabelItem10"
		Me.SimpleLabelItem28.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem28.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem28.Text = "Intercooled"
		Me.SimpleLabelItem28.TextSize = New System.Drawing.Size(94, 13)
		'
		'SimpleLabelItem29
		'
		Me.SimpleLabelItem29.AllowHotTrack = False
		Me.SimpleLabelItem29.Location = New System.Drawing.Point(0, 48)
		Me.SimpleLabelItem29.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem29.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem29.Name = "SimpleLabelItem11"
		Me.SimpleLabelItem29.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem29.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem29.Text = "Valves"
		Me.SimpleLabelItem29.TextSize = New System.Drawing.Size(94, 13)
		'
		'SimpleLabelItem30
		'
		Me.SimpleLabelItem30.AllowHotTrack = False
		Me.SimpleLabelItem30.Location = New System.Drawing.Point(0, 72)
		Me.SimpleLabelItem30.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem30.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem30.Name = "SimpleLabelItem12"
		Me.SimpleLabelItem30.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem30.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem30.Text = "Engine Description"
		Me.SimpleLabelItem30.TextSize = New System.Drawing.Size(94, 13)
		'
		'SimpleLabelItem31
		'
		Me.SimpleLabelItem31.AllowHotTrack = False
		Me.SimpleLabelItem31.Location = New System.Drawing.Point(0, 168)
		Me.SimpleLabelItem31.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem31.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem31.Name = "SimpleLabelItem13"
		Me.SimpleLabelItem31.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem31.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem31.Text = "BHP"
		Me.SimpleLabelItem31.TextSize = New System.Drawing.Size(94, 13)
		'
		'SimpleLabelItem32
		'
		Me.SimpleLabelItem32.AllowHotTrack = False
		Me.SimpleLabelItem32.Location = New System.Drawing.Point(0, 144)
		Me.SimpleLabelItem32.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem32.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem32.Name = "SimpleLabelItem14"
		Me.SimpleLabelItem32.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem32.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem32.Text = "Engine Range"
		Me.SimpleLabelItem32.TextSize = New System.Drawing.Size(94, 13)
		'
		'SimpleLabelItem33
		'
		Me.SimpleLabelItem33.AllowHotTrack = False
		Me.SimpleLabelItem33.Location = New System.Drawing.Point(0, 192)
		Me.SimpleLabelItem33.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem33.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem33.Name = "SimpleLabelItem25"
		Me.SimpleLabelItem33.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem33.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem33.Text = "Fuel"
		Me.SimpleLabelItem33.TextSize = New System.Drawing.Size(94, 13)
		'
		'LayoutControlItem21
		'
		Me.LayoutControlItem21.Control = Me.DmsTextBox23
		Me.LayoutControlItem21.Location = New System.Drawing.Point(116, 192)
		Me.LayoutControlItem21.Name = "LayoutControlItem14"
		Me.LayoutControlItem21.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem21.TextVisible = False
		'
		'LayoutControlItem22
		'
		Me.LayoutControlItem22.Control = Me.DmsTextBox22
		Me.LayoutControlItem22.Location = New System.Drawing.Point(116, 48)
		Me.LayoutControlItem22.Name = "LayoutControlItem10"
		Me.LayoutControlItem22.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem22.TextVisible = False
		'
		'LayoutControlItem23
		'
		Me.LayoutControlItem23.Control = Me.DmsTextBox21
		Me.LayoutControlItem23.Location = New System.Drawing.Point(116, 72)
		Me.LayoutControlItem23.Name = "LayoutControlItem12"
		Me.LayoutControlItem23.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem23.TextVisible = False
		'
		'LayoutControlItem24
		'
		Me.LayoutControlItem24.Control = Me.DmsTextBox20
		Me.LayoutControlItem24.Location = New System.Drawing.Point(116, 120)
		Me.LayoutControlItem24.Name = "LayoutControlItem13"
		Me.LayoutControlItem24.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem24.TextVisible = False
		'
		'LayoutControlItem25
		'
		Me.LayoutControlItem25.Control = Me.DmsTextBox19
		Me.LayoutControlItem25.Location = New System.Drawing.Point(116, 144)
		Me.LayoutControlItem25.Name = "LayoutControlItem16"
		Me.LayoutControlItem25.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem25.TextVisible = False
		'
		'LayoutControlItem26
		'
		Me.LayoutControlItem26.Control = Me.DmsTextBox18
		Me.LayoutControlItem26.Location = New System.Drawing.Point(116, 168)
		Me.LayoutControlItem26.Name = "LayoutControlItem17"
		Me.LayoutControlItem26.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem26.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem26.TextVisible = False
		'
		'SimpleLabelItem36
		'
		Me.SimpleLabelItem36.AllowHotTrack = False
		Me.SimpleLabelItem36.Location = New System.Drawing.Point(0, 216)
		Me.SimpleLabelItem36.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem36.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem36.Name = "SimpleLabelItem36"
		Me.SimpleLabelItem36.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem36.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem36.Text = "Fuel Delivery"
		Me.SimpleLabelItem36.TextSize = New System.Drawing.Size(94, 13)
		'
		'SimpleLabelItem37
		'
		Me.SimpleLabelItem37.AllowHotTrack = False
		Me.SimpleLabelItem37.Location = New System.Drawing.Point(0, 96)
		Me.SimpleLabelItem37.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem37.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem37.Name = "SimpleLabelItem37"
		Me.SimpleLabelItem37.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem37.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem37.Text = "Engine No"
		Me.SimpleLabelItem37.TextSize = New System.Drawing.Size(94, 13)
		'
		'LayoutControlItem33
		'
		Me.LayoutControlItem33.Control = Me.DmsTextBox33
		Me.LayoutControlItem33.Location = New System.Drawing.Point(116, 96)
		Me.LayoutControlItem33.Name = "LayoutControlItem33"
		Me.LayoutControlItem33.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem33.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem33.TextVisible = False
		'
		'LayoutControlItem34
		'
		Me.LayoutControlItem34.Control = Me.DmsTextBox34
		Me.LayoutControlItem34.Location = New System.Drawing.Point(116, 216)
		Me.LayoutControlItem34.Name = "LayoutControlItem34"
		Me.LayoutControlItem34.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem34.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem34.TextVisible = False
		'
		'SimpleLabelItem42
		'
		Me.SimpleLabelItem42.AllowHotTrack = False
		Me.SimpleLabelItem42.Location = New System.Drawing.Point(0, 240)
		Me.SimpleLabelItem42.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem42.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem42.Name = "SimpleLabelItem42"
		Me.SimpleLabelItem42.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem42.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem42.Text = "Top Speed MPH"
		Me.SimpleLabelItem42.TextSize = New System.Drawing.Size(94, 13)
		'
		'LayoutControlItem44
		'
		Me.LayoutControlItem44.Control = Me.DmsTextBox40
		Me.LayoutControlItem44.Location = New System.Drawing.Point(116, 240)
		Me.LayoutControlItem44.Name = "LayoutControlItem44"
		Me.LayoutControlItem44.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem44.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem44.TextVisible = False
		'
		'SimpleLabelItem45
		'
		Me.SimpleLabelItem45.AllowHotTrack = False
		Me.SimpleLabelItem45.Location = New System.Drawing.Point(0, 264)
		Me.SimpleLabelItem45.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem45.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem45.Name = "SimpleLabelItem45"
		Me.SimpleLabelItem45.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem45.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem45.Text = "0-60 MPH Seconds"
		Me.SimpleLabelItem45.TextSize = New System.Drawing.Size(94, 13)
		'
		'LayoutControlItem45
		'
		Me.LayoutControlItem45.Control = Me.DmsTextBox42
		Me.LayoutControlItem45.Location = New System.Drawing.Point(116, 264)
		Me.LayoutControlItem45.Name = "LayoutControlItem45"
		Me.LayoutControlItem45.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem45.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem45.TextVisible = False
		'
		'SimpleLabelItem46
		'
		Me.SimpleLabelItem46.AllowHotTrack = False
		Me.SimpleLabelItem46.Location = New System.Drawing.Point(0, 288)
		Me.SimpleLabelItem46.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem46.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem46.Name = "SimpleLabelItem46"
		Me.SimpleLabelItem46.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem46.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem46.Text = "Fuel Capacity Liters"
		Me.SimpleLabelItem46.TextSize = New System.Drawing.Size(94, 13)
		'
		'LayoutControlItem46
		'
		Me.LayoutControlItem46.Control = Me.DmsTextBox43
		Me.LayoutControlItem46.Location = New System.Drawing.Point(116, 288)
		Me.LayoutControlItem46.Name = "LayoutControlItem46"
		Me.LayoutControlItem46.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem46.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem46.TextVisible = False
		'
		'SimpleLabelItem18
		'
		Me.SimpleLabelItem18.AllowHotTrack = False
		Me.SimpleLabelItem18.Location = New System.Drawing.Point(0, 312)
		Me.SimpleLabelItem18.MaxSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem18.MinSize = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem18.Name = "SimpleLabelItem18"
		Me.SimpleLabelItem18.Size = New System.Drawing.Size(116, 24)
		Me.SimpleLabelItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.SimpleLabelItem18.Text = "Fuel Aspiration"
		Me.SimpleLabelItem18.TextSize = New System.Drawing.Size(94, 13)
		'
		'LayoutControlItem37
		'
		Me.LayoutControlItem37.Control = Me.DmsTextBox36
		Me.LayoutControlItem37.Location = New System.Drawing.Point(116, 312)
		Me.LayoutControlItem37.Name = "LayoutControlItem37"
		Me.LayoutControlItem37.Size = New System.Drawing.Size(106, 24)
		Me.LayoutControlItem37.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem37.TextVisible = False
	End Sub

End Class
