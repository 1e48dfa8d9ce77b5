Partial Class VehicleExtendedInformationControl
    Inherits System.Windows.Forms.UserControl
    Implements DorleVo.IDmsControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.DmsTextBox28)
        Me.LayoutControl3.Controls.Add(Me.DmsTextBox27)
        Me.LayoutControl3.Controls.Add(Me.DmsTextBox7)
        Me.LayoutControl3.Controls.Add(Me.DmsTextBox8)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(2, 23)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2534, 54, 650, 400)
        Me.LayoutControl3.Root = Me.LayoutControlGroup2
        Me.LayoutControl3.Size = New System.Drawing.Size(242, 312)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'DmsTextBox51
        '
        Me.DmsTextBox51.Amc = 80
        Me.DmsTextBox51.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox51.DmsDataControl = Nothing
        Me.DmsTextBox51.IsModified = False
        Me.DmsTextBox51.IsSage = False
        Me.DmsTextBox51.Location = New System.Drawing.Point(152, 276)
        Me.DmsTextBox51.MultiLine = False
        Me.DmsTextBox51.MultiLineSeperator = "ü"
        Me.DmsTextBox51.Name = "DmsTextBox51"
        Me.DmsTextBox51.Password = False
        Me.DmsTextBox51.RecordName = "ExtendedInfo"
        Me.DmsTextBox51.SelectionStart = 0
        Me.DmsTextBox51.Size = New System.Drawing.Size(78, 24)
        Me.DmsTextBox51.Svmc = 0
        Me.DmsTextBox51.TabIndex = 17
        Me.DmsTextBox51.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox51.Vmc = 0
        '
        'DmsTextBox50
        '
        Me.DmsTextBox50.Amc = 79
        Me.DmsTextBox50.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox50.DmsDataControl = Nothing
        Me.DmsTextBox50.IsModified = False
        Me.DmsTextBox50.IsSage = False
        Me.DmsTextBox50.Location = New System.Drawing.Point(152, 252)
        Me.DmsTextBox50.MultiLine = False
        Me.DmsTextBox50.MultiLineSeperator = "ü"
        Me.DmsTextBox50.Name = "DmsTextBox50"
        Me.DmsTextBox50.Password = False
        Me.DmsTextBox50.RecordName = "ExtendedInfo"
        Me.DmsTextBox50.SelectionStart = 0
        Me.DmsTextBox50.Size = New System.Drawing.Size(78, 20)
        Me.DmsTextBox50.Svmc = 0
        Me.DmsTextBox50.TabIndex = 16
        Me.DmsTextBox50.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox50.Vmc = 0
        '
        'DmsTextBox49
        '
        Me.DmsTextBox49.Amc = 78
        Me.DmsTextBox49.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox49.DmsDataControl = Nothing
        Me.DmsTextBox49.IsModified = False
        Me.DmsTextBox49.IsSage = False
        Me.DmsTextBox49.Location = New System.Drawing.Point(152, 228)
        Me.DmsTextBox49.MultiLine = False
        Me.DmsTextBox49.MultiLineSeperator = "ü"
        Me.DmsTextBox49.Name = "DmsTextBox49"
        Me.DmsTextBox49.Password = False
        Me.DmsTextBox49.RecordName = "ExtendedInfo"
        Me.DmsTextBox49.SelectionStart = 0
        Me.DmsTextBox49.Size = New System.Drawing.Size(78, 20)
        Me.DmsTextBox49.Svmc = 0
        Me.DmsTextBox49.TabIndex = 15
        Me.DmsTextBox49.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox49.Vmc = 0
        '
        'DmsTextBox44
        '
        Me.DmsTextBox44.Amc = 77
        Me.DmsTextBox44.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox44.DmsDataControl = Nothing
        Me.DmsTextBox44.IsModified = False
        Me.DmsTextBox44.IsSage = False
        Me.DmsTextBox44.Location = New System.Drawing.Point(152, 204)
        Me.DmsTextBox44.MultiLine = False
        Me.DmsTextBox44.MultiLineSeperator = "ü"
        Me.DmsTextBox44.Name = "DmsTextBox44"
        Me.DmsTextBox44.Password = False
        Me.DmsTextBox44.RecordName = "ExtendedInfo"
        Me.DmsTextBox44.SelectionStart = 0
        Me.DmsTextBox44.Size = New System.Drawing.Size(78, 20)
        Me.DmsTextBox44.Svmc = 0
        Me.DmsTextBox44.TabIndex = 14
        Me.DmsTextBox44.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox44.Vmc = 0
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 29
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.Enabled = False
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(152, 180)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "ExtendedInfo"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(78, 20)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 12
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox14.Vmc = 0
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.Amc = 12
        Me.DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox31.DmsDataControl = Nothing
        Me.DmsTextBox31.Enabled = False
        Me.DmsTextBox31.IsModified = False
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(152, 156)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.RecordName = "ExtendedInfo"
        Me.DmsTextBox31.SelectionStart = 0
        Me.DmsTextBox31.Size = New System.Drawing.Size(78, 20)
        Me.DmsTextBox31.Svmc = 0
        Me.DmsTextBox31.TabIndex = 12
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox31.Vmc = 0
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.Amc = 26
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.Enabled = False
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(152, 132)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.RecordName = "ExtendedInfo"
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(78, 20)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 13
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox30.Vmc = 0
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.Amc = 20
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.Enabled = False
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(152, 108)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.RecordName = "ExtendedInfo"
        Me.DmsTextBox29.SelectionStart = 0
        Me.DmsTextBox29.Size = New System.Drawing.Size(78, 20)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 12
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox29.Vmc = 0
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.Amc = 17
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.Enabled = False
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(152, 84)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.RecordName = "ExtendedInfo"
        Me.DmsTextBox28.SelectionStart = 0
        Me.DmsTextBox28.Size = New System.Drawing.Size(78, 20)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 11
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox28.Vmc = 0
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.Amc = 15
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.Enabled = False
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(152, 60)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.RecordName = "ExtendedInfo"
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(78, 20)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 10
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox27.Vmc = 0
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 7
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(152, 12)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "ExtendedInfo"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(78, 20)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 6
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox7.Vmc = 0
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 8
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(152, 36)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "ExtendedInfo"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(78, 20)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 5
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox8.Vmc = 0
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.SimpleLabelItem8, Me.SimpleLabelItem9, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.SimpleLabelItem10, Me.SimpleLabelItem11, Me.SimpleLabelItem12, Me.SimpleLabelItem13, Me.SimpleLabelItem14, Me.LayoutControlItem28, Me.LayoutControlItem29, Me.SimpleLabelItem35, Me.LayoutControlItem30, Me.LayoutControlItem31, Me.LayoutControlItem32, Me.LayoutControlItem14, Me.SimpleLabelItem47, Me.LayoutControlItem48, Me.SimpleLabelItem49, Me.LayoutControlItem49, Me.SimpleLabelItem50, Me.SimpleLabelItem51, Me.LayoutControlItem50, Me.LayoutControlItem51})
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(242, 312)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'SimpleLabelItem8
        '
        Me.SimpleLabelItem8.AllowHotTrack = False
        Me.SimpleLabelItem8.Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem8.MaxSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem8.MinSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem8.Name = "SimpleLabelItem2"
        Me.SimpleLabelItem8.Size = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem8.Text = "Height"
        Me.SimpleLabelItem8.TextSize = New System.Drawing.Size(131, 13)
        '
        'SimpleLabelItem9
        '
        Me.SimpleLabelItem9.AllowHotTrack = False
        Me.SimpleLabelItem9.Location = New System.Drawing.Point(0, 24)
        Me.SimpleLabelItem9.MaxSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem9.MinSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem9.Name = "SimpleLabelItem3"
        Me.SimpleLabelItem9.Size = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem9.Text = "Length"
        Me.SimpleLabelItem9.TextSize = New System.Drawing.Size(131, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.DmsTextBox7
        Me.LayoutControlItem8.Location = New System.Drawing.Point(140, 0)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(5, 5)
        Me.LayoutControlItem8.Name = "LayoutControlItem3"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(82, 24)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.DmsTextBox8
        Me.LayoutControlItem9.Location = New System.Drawing.Point(140, 24)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(5, 5)
        Me.LayoutControlItem9.Name = "LayoutControlItem2"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(82, 24)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'SimpleLabelItem10
        '
        Me.SimpleLabelItem10.AllowHotTrack = False
        Me.SimpleLabelItem10.Location = New System.Drawing.Point(0, 96)
        Me.SimpleLabelItem10.MaxSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem10.MinSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem10.Name = "SimpleLabelItem10"
        Me.SimpleLabelItem10.Size = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem10.Text = "Axel Type"
        Me.SimpleLabelItem10.TextSize = New System.Drawing.Size(131, 13)
        '
        'SimpleLabelItem11
        '
        Me.SimpleLabelItem11.AllowHotTrack = False
        Me.SimpleLabelItem11.Location = New System.Drawing.Point(0, 48)
        Me.SimpleLabelItem11.MaxSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem11.MinSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem11.Name = "SimpleLabelItem11"
        Me.SimpleLabelItem11.Size = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem11.Text = "Wheel Base"
        Me.SimpleLabelItem11.TextSize = New System.Drawing.Size(131, 13)
        '
        'SimpleLabelItem12
        '
        Me.SimpleLabelItem12.AllowHotTrack = False
        Me.SimpleLabelItem12.Location = New System.Drawing.Point(0, 72)
        Me.SimpleLabelItem12.MaxSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem12.MinSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem12.Name = "SimpleLabelItem12"
        Me.SimpleLabelItem12.Size = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem12.Text = "Weight Range"
        Me.SimpleLabelItem12.TextSize = New System.Drawing.Size(131, 13)
        '
        'SimpleLabelItem13
        '
        Me.SimpleLabelItem13.AllowHotTrack = False
        Me.SimpleLabelItem13.Location = New System.Drawing.Point(0, 144)
        Me.SimpleLabelItem13.MaxSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem13.MinSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem13.Name = "SimpleLabelItem13"
        Me.SimpleLabelItem13.Size = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem13.Text = "Gross Weight"
        Me.SimpleLabelItem13.TextSize = New System.Drawing.Size(131, 13)
        '
        'SimpleLabelItem14
        '
        Me.SimpleLabelItem14.AllowHotTrack = False
        Me.SimpleLabelItem14.Location = New System.Drawing.Point(0, 120)
        Me.SimpleLabelItem14.MaxSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem14.MinSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem14.Name = "SimpleLabelItem14"
        Me.SimpleLabelItem14.Size = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem14.Text = "Cabin"
        Me.SimpleLabelItem14.TextSize = New System.Drawing.Size(131, 13)
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.DmsTextBox27
        Me.LayoutControlItem28.Location = New System.Drawing.Point(140, 48)
        Me.LayoutControlItem28.MinSize = New System.Drawing.Size(5, 5)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(82, 24)
        Me.LayoutControlItem28.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem28.TextVisible = False
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.DmsTextBox28
        Me.LayoutControlItem29.Location = New System.Drawing.Point(140, 72)
        Me.LayoutControlItem29.MinSize = New System.Drawing.Size(5, 5)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(82, 24)
        Me.LayoutControlItem29.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem29.TextVisible = False
        '
        'SimpleLabelItem35
        '
        Me.SimpleLabelItem35.AllowHotTrack = False
        Me.SimpleLabelItem35.Location = New System.Drawing.Point(0, 168)
        Me.SimpleLabelItem35.MaxSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem35.MinSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem35.Name = "SimpleLabelItem35"
        Me.SimpleLabelItem35.Size = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem35.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem35.Text = "Axles"
        Me.SimpleLabelItem35.TextSize = New System.Drawing.Size(131, 13)
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.DmsTextBox29
        Me.LayoutControlItem30.Location = New System.Drawing.Point(140, 96)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(82, 24)
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem30.TextVisible = False
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.DmsTextBox30
        Me.LayoutControlItem31.Location = New System.Drawing.Point(140, 120)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(82, 24)
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem31.TextVisible = False
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.DmsTextBox31
        Me.LayoutControlItem32.Location = New System.Drawing.Point(140, 144)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(82, 24)
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem32.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.DmsTextBox14
        Me.LayoutControlItem14.Location = New System.Drawing.Point(140, 168)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(82, 24)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'SimpleLabelItem47
        '
        Me.SimpleLabelItem47.AllowHotTrack = False
        Me.SimpleLabelItem47.Location = New System.Drawing.Point(0, 192)
        Me.SimpleLabelItem47.MaxSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem47.MinSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem47.Name = "SimpleLabelItem47"
        Me.SimpleLabelItem47.Size = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem47.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem47.Text = "Width"
        Me.SimpleLabelItem47.TextSize = New System.Drawing.Size(131, 13)
        '
        'LayoutControlItem48
        '
        Me.LayoutControlItem48.Control = Me.DmsTextBox44
        Me.LayoutControlItem48.Location = New System.Drawing.Point(140, 192)
        Me.LayoutControlItem48.Name = "LayoutControlItem48"
        Me.LayoutControlItem48.Size = New System.Drawing.Size(82, 24)
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem48.TextVisible = False
        '
        'SimpleLabelItem49
        '
        Me.SimpleLabelItem49.AllowHotTrack = False
        Me.SimpleLabelItem49.Location = New System.Drawing.Point(0, 216)
        Me.SimpleLabelItem49.MaxSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem49.MinSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem49.Name = "SimpleLabelItem49"
        Me.SimpleLabelItem49.Size = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem49.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem49.Text = "Minimum Kerb Weight"
        Me.SimpleLabelItem49.TextSize = New System.Drawing.Size(131, 13)
        '
        'LayoutControlItem49
        '
        Me.LayoutControlItem49.Control = Me.DmsTextBox49
        Me.LayoutControlItem49.Location = New System.Drawing.Point(140, 216)
        Me.LayoutControlItem49.Name = "LayoutControlItem49"
        Me.LayoutControlItem49.Size = New System.Drawing.Size(82, 24)
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem49.TextVisible = False
        '
        'SimpleLabelItem50
        '
        Me.SimpleLabelItem50.AllowHotTrack = False
        Me.SimpleLabelItem50.Location = New System.Drawing.Point(0, 240)
        Me.SimpleLabelItem50.MaxSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem50.MinSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem50.Name = "SimpleLabelItem50"
        Me.SimpleLabelItem50.Size = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem50.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem50.Text = "Boot Space Seats Up Lts"
        Me.SimpleLabelItem50.TextSize = New System.Drawing.Size(131, 13)
        '
        'SimpleLabelItem51
        '
        Me.SimpleLabelItem51.AllowHotTrack = False
        Me.SimpleLabelItem51.Location = New System.Drawing.Point(0, 264)
        Me.SimpleLabelItem51.MaxSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem51.MinSize = New System.Drawing.Size(140, 24)
        Me.SimpleLabelItem51.Name = "SimpleLabelItem51"
        Me.SimpleLabelItem51.Size = New System.Drawing.Size(140, 28)
        Me.SimpleLabelItem51.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem51.Text = "Boot Space Seats Down Lts"
        Me.SimpleLabelItem51.TextSize = New System.Drawing.Size(131, 13)
        '
        'LayoutControlItem50
        '
        Me.LayoutControlItem50.Control = Me.DmsTextBox50
        Me.LayoutControlItem50.Location = New System.Drawing.Point(140, 240)
        Me.LayoutControlItem50.Name = "LayoutControlItem50"
        Me.LayoutControlItem50.Size = New System.Drawing.Size(82, 24)
        Me.LayoutControlItem50.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem50.TextVisible = False
        '
        'LayoutControlItem51
        '
        Me.LayoutControlItem51.Control = Me.DmsTextBox51
        Me.LayoutControlItem51.Location = New System.Drawing.Point(140, 264)
        Me.LayoutControlItem51.Name = "LayoutControlItem51"
        Me.LayoutControlItem51.Size = New System.Drawing.Size(82, 28)
        Me.LayoutControlItem51.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem51.TextVisible = False
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LayoutControl4)
        Me.GroupControl4.Location = New System.Drawing.Point(19, 197)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(246, 337)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Details"
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.DmsTextBox67)
        Me.LayoutControl4.Controls.Add(Me.DmsTextBox58)
        Me.LayoutControl4.Controls.Add(Me.DmsTextBox57)
        Me.LayoutControl4.Controls.Add(Me.DmsTextBox32)
        Me.LayoutControl4.Controls.Add(Me.DmsTextBox26)
        Me.LayoutControl4.Controls.Add(Me.DmsTextBox17)
        Me.LayoutControl4.Controls.Add(Me.DmsTextBox16)
        Me.LayoutControl4.Controls.Add(Me.DmsTextBox13)
        Me.LayoutControl4.Controls.Add(Me.DmsTextBox12)
        Me.LayoutControl4.Controls.Add(Me.DmsTextBox10)
        Me.LayoutControl4.Controls.Add(Me.DmsTextBox9)
        Me.LayoutControl4.Controls.Add(Me.DmsTextBox15)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(2, 23)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2232, 0, 650, 400)
        Me.LayoutControl4.Root = Me.LayoutControlGroup3
        Me.LayoutControl4.Size = New System.Drawing.Size(242, 312)
        Me.LayoutControl4.TabIndex = 0
        Me.LayoutControl4.Text = "LayoutControl4"
        '
        'DmsTextBox67
        '
        Me.DmsTextBox67.Amc = 89
        Me.DmsTextBox67.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox67.DmsDataControl = Nothing
        Me.DmsTextBox67.IsModified = False
        Me.DmsTextBox67.IsSage = False
        Me.DmsTextBox67.Location = New System.Drawing.Point(130, 276)
        Me.DmsTextBox67.MultiLine = False
        Me.DmsTextBox67.MultiLineSeperator = "ü"
        Me.DmsTextBox67.Name = "DmsTextBox67"
        Me.DmsTextBox67.Password = False
        Me.DmsTextBox67.RecordName = "ExtendedInfo"
        Me.DmsTextBox67.SelectionStart = 0
        Me.DmsTextBox67.Size = New System.Drawing.Size(100, 24)
        Me.DmsTextBox67.Svmc = 0
        Me.DmsTextBox67.TabIndex = 15
        Me.DmsTextBox67.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox67.Vmc = 0
        '
        'DmsTextBox58
        '
        Me.DmsTextBox58.Amc = 57
        Me.DmsTextBox58.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox58.DmsDataControl = Nothing
        Me.DmsTextBox58.IsModified = False
        Me.DmsTextBox58.IsSage = False
        Me.DmsTextBox58.Location = New System.Drawing.Point(130, 252)
        Me.DmsTextBox58.MultiLine = False
        Me.DmsTextBox58.MultiLineSeperator = "ü"
        Me.DmsTextBox58.Name = "DmsTextBox58"
        Me.DmsTextBox58.Password = False
        Me.DmsTextBox58.RecordName = "ExtendedInfo"
        Me.DmsTextBox58.SelectionStart = 0
        Me.DmsTextBox58.Size = New System.Drawing.Size(100, 20)
        Me.DmsTextBox58.Svmc = 0
        Me.DmsTextBox58.TabIndex = 14
        Me.DmsTextBox58.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox58.Vmc = 0
        '
        'DmsTextBox57
        '
        Me.DmsTextBox57.Amc = 56
        Me.DmsTextBox57.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox57.DmsDataControl = Nothing
        Me.DmsTextBox57.IsModified = False
        Me.DmsTextBox57.IsSage = False
        Me.DmsTextBox57.Location = New System.Drawing.Point(130, 228)
        Me.DmsTextBox57.MultiLine = False
        Me.DmsTextBox57.MultiLineSeperator = "ü"
        Me.DmsTextBox57.Name = "DmsTextBox57"
        Me.DmsTextBox57.Password = False
        Me.DmsTextBox57.RecordName = "ExtendedInfo"
        Me.DmsTextBox57.SelectionStart = 0
        Me.DmsTextBox57.Size = New System.Drawing.Size(100, 20)
        Me.DmsTextBox57.Svmc = 0
        Me.DmsTextBox57.TabIndex = 13
        Me.DmsTextBox57.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox57.Vmc = 0
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.Amc = 13
        Me.DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.Enabled = False
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(130, 204)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.RecordName = "ExtendedInfo"
        Me.DmsTextBox32.SelectionStart = 0
        Me.DmsTextBox32.Size = New System.Drawing.Size(100, 20)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 10
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox32.Vmc = 0
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.Amc = 2
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.Enabled = False
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(130, 60)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.RecordName = "ExtendedInfo"
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(100, 20)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 12
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox26.Vmc = 0
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.Amc = 28
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.Enabled = False
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(130, 180)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.RecordName = "ExtendedInfo"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(100, 20)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 9
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox17.Vmc = 0
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.Amc = 43
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.Enabled = False
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(130, 156)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.RecordName = "ExtendedInfo"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(100, 20)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 9
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox16.Vmc = 0
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 55
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.Enabled = False
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(130, 132)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "ExtendedInfo"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(100, 20)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 9
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox13.Vmc = 0
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 52
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(130, 108)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "ExtendedInfo"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(100, 20)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 9
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox12.Vmc = 0
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 51
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.Enabled = False
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(130, 84)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "ExtendedInfo"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(100, 20)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 9
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox10.Vmc = 0
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 50
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(130, 12)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "ExtendedInfo"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(100, 20)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 6
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox9.Vmc = 0
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 49
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.Enabled = False
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(130, 36)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "ExtendedInfo"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(100, 20)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 5
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Text_string
        Me.DmsTextBox15.Vmc = 0
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.SimpleLabelItem7, Me.SimpleLabelItem19, Me.LayoutControlItem7, Me.LayoutControlItem15, Me.SimpleLabelItem20, Me.SimpleLabelItem21, Me.SimpleLabelItem22, Me.SimpleLabelItem23, Me.SimpleLabelItem24, Me.SimpleLabelItem25, Me.LayoutControlItem10, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem16, Me.LayoutControlItem17, Me.SimpleLabelItem34, Me.LayoutControlItem27, Me.LayoutControlItem20, Me.SimpleLabelItem57, Me.SimpleLabelItem58, Me.LayoutControlItem57, Me.LayoutControlItem58, Me.SimpleLabelItem67, Me.LayoutControlItem67})
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(242, 312)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'SimpleLabelItem7
        '
        Me.SimpleLabelItem7.AllowHotTrack = False
        Me.SimpleLabelItem7.Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem7.MaxSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem7.MinSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem7.Name = "SimpleLabelItem2"
        Me.SimpleLabelItem7.Size = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem7.Text = "Body"
        Me.SimpleLabelItem7.TextSize = New System.Drawing.Size(92, 13)
        '
        'SimpleLabelItem19
        '
        Me.SimpleLabelItem19.AllowHotTrack = False
        Me.SimpleLabelItem19.Location = New System.Drawing.Point(0, 24)
        Me.SimpleLabelItem19.MaxSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem19.MinSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem19.Name = "SimpleLabelItem3"
        Me.SimpleLabelItem19.Size = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem19.Text = "Class"
        Me.SimpleLabelItem19.TextSize = New System.Drawing.Size(92, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.DmsTextBox9
        Me.LayoutControlItem7.Location = New System.Drawing.Point(118, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem3"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.DmsTextBox15
        Me.LayoutControlItem15.Location = New System.Drawing.Point(118, 24)
        Me.LayoutControlItem15.Name = "LayoutControlItem2"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'SimpleLabelItem20
        '
        Me.SimpleLabelItem20.AllowHotTrack = False
        Me.SimpleLabelItem20.Location = New System.Drawing.Point(0, 120)
        Me.SimpleLabelItem20.MaxSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem20.MinSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem20.Name = "SimpleLabelItem10"
        Me.SimpleLabelItem20.Size = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem20.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem20.Text = "Tyre Size"
        Me.SimpleLabelItem20.TextSize = New System.Drawing.Size(92, 13)
        '
        'SimpleLabelItem21
        '
        Me.SimpleLabelItem21.AllowHotTrack = False
        Me.SimpleLabelItem21.Location = New System.Drawing.Point(0, 72)
        Me.SimpleLabelItem21.MaxSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem21.MinSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem21.Name = "SimpleLabelItem11"
        Me.SimpleLabelItem21.Size = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem21.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem21.Text = "Gears"
        Me.SimpleLabelItem21.TextSize = New System.Drawing.Size(92, 13)
        '
        'SimpleLabelItem22
        '
        Me.SimpleLabelItem22.AllowHotTrack = False
        Me.SimpleLabelItem22.Location = New System.Drawing.Point(0, 96)
        Me.SimpleLabelItem22.MaxSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem22.MinSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem22.Name = "SimpleLabelItem12"
        Me.SimpleLabelItem22.Size = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem22.Text = "Transmission"
        Me.SimpleLabelItem22.TextSize = New System.Drawing.Size(92, 13)
        '
        'SimpleLabelItem23
        '
        Me.SimpleLabelItem23.AllowHotTrack = False
        Me.SimpleLabelItem23.Location = New System.Drawing.Point(0, 168)
        Me.SimpleLabelItem23.MaxSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem23.MinSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem23.Name = "SimpleLabelItem13"
        Me.SimpleLabelItem23.Size = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem23.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem23.Text = "Colour"
        Me.SimpleLabelItem23.TextSize = New System.Drawing.Size(92, 13)
        '
        'SimpleLabelItem24
        '
        Me.SimpleLabelItem24.AllowHotTrack = False
        Me.SimpleLabelItem24.Location = New System.Drawing.Point(0, 144)
        Me.SimpleLabelItem24.MaxSize = New System.Drawing.Size(118, 24)
        Me.SimpleLabelItem24.MinSize = New System.Drawing.Size(118, 24)

    End Sub


End Class
