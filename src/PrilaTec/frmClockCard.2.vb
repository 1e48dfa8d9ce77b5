Imports DorleVo
Imports TalvoTia
Imports DmsObjects
Imports Extensions
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports Navigator.Core.Common

Partial Public Class frmClockCard
    Inherits TalvoTia.frmDmsBase

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(853, 161)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.ReadOnly = False
        Me.DmsTextBox14.RecordName = "ClockCardDetails"
        Me.DmsTextBox14.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 31
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox14.Vmc = 6
        Me.DmsTextBox14.WordWrap = False
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 6
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.HintText = ""
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(1001, 161)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.ReadOnly = False
        Me.DmsTextBox15.RecordName = "ClockCardDetails"
        Me.DmsTextBox15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 32
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox15.Vmc = 7
        Me.DmsTextBox15.WordWrap = False
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 7
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.Enabled = False
        Me.DmsTextBox16.HintText = ""
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(1001, 183)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.ReadOnly = False
        Me.DmsTextBox16.RecordName = "ClockCardDetails"
        Me.DmsTextBox16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 39
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox16.Vmc = 7
        Me.DmsTextBox16.WordWrap = False
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 7
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.Enabled = False
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(853, 183)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "ClockCardDetails"
        Me.DmsTextBox17.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 38
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox17.Vmc = 6
        Me.DmsTextBox17.WordWrap = False
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 7
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.Enabled = False
        Me.DmsTextBox18.HintText = ""
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(705, 183)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.ReadOnly = False
        Me.DmsTextBox18.RecordName = "ClockCardDetails"
        Me.DmsTextBox18.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 37
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox18.Vmc = 5
        Me.DmsTextBox18.WordWrap = False
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 7
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.Enabled = False
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(557, 183)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = False
        Me.DmsTextBox19.RecordName = "ClockCardDetails"
        Me.DmsTextBox19.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 36
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox19.Vmc = 4
        Me.DmsTextBox19.WordWrap = False
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.AIPrompt = ""
        Me.DmsTextBox20.Amc = 7
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.Enabled = False
        Me.DmsTextBox20.HintText = ""
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(409, 183)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.ReadOnly = False
        Me.DmsTextBox20.RecordName = "ClockCardDetails"
        Me.DmsTextBox20.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 35
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox20.Vmc = 3
        Me.DmsTextBox20.WordWrap = False
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 7
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.Enabled = False
        Me.DmsTextBox21.HintText = ""
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(261, 183)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.ReadOnly = False
        Me.DmsTextBox21.RecordName = "ClockCardDetails"
        Me.DmsTextBox21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 34
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox21.Vmc = 2
        Me.DmsTextBox21.WordWrap = False
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.AIPrompt = ""
        Me.DmsTextBox22.Amc = 7
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.Enabled = False
        Me.DmsTextBox22.HintText = ""
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(112, 182)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.ReadOnly = False
        Me.DmsTextBox22.RecordName = "ClockCardDetails"
        Me.DmsTextBox22.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 33
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox22.Vmc = 1
        Me.DmsTextBox22.WordWrap = False
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.AIPrompt = ""
        Me.DmsTextBox24.Amc = 14
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.Enabled = False
        Me.DmsTextBox24.HintText = ""
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(853, 205)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.ReadOnly = False
        Me.DmsTextBox24.RecordName = "ClockCardDetails"
        Me.DmsTextBox24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 45
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox24.Vmc = 6
        Me.DmsTextBox24.WordWrap = False
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 14
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.Enabled = False
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(705, 205)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "ClockCardDetails"
        Me.DmsTextBox25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 44
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox25.Vmc = 5
        Me.DmsTextBox25.WordWrap = False
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.AIPrompt = ""
        Me.DmsTextBox26.Amc = 14
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.Enabled = False
        Me.DmsTextBox26.HintText = ""
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(557, 205)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.ReadOnly = False
        Me.DmsTextBox26.RecordName = "ClockCardDetails"
        Me.DmsTextBox26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 43
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox26.Vmc = 4
        Me.DmsTextBox26.WordWrap = False
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.AIPrompt = ""
        Me.DmsTextBox27.Amc = 14
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.Enabled = False
        Me.DmsTextBox27.HintText = ""
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(409, 205)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.ReadOnly = False
        Me.DmsTextBox27.RecordName = "ClockCardDetails"
        Me.DmsTextBox27.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 42
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox27.Vmc = 3
        Me.DmsTextBox27.WordWrap = False
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.AIPrompt = ""
        Me.DmsTextBox28.Amc = 14
        Me.DmsTextBox28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.Appearance.Options.UseFont = True
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.Enabled = False
        Me.DmsTextBox28.HintText = ""
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(261, 205)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.ReadOnly = False
        Me.DmsTextBox28.RecordName = "ClockCardDetails"
        Me.DmsTextBox28.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox28.SelectionStart = 0
        Me.DmsTextBox28.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 41
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox28.Vmc = 2
        Me.DmsTextBox28.WordWrap = False
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.AIPrompt = ""
        Me.DmsTextBox29.Amc = 14
        Me.DmsTextBox29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.Appearance.Options.UseFont = True
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.Enabled = False
        Me.DmsTextBox29.HintText = ""
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(112, 204)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.ReadOnly = False
        Me.DmsTextBox29.RecordName = "ClockCardDetails"
        Me.DmsTextBox29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox29.SelectionStart = 0
        Me.DmsTextBox29.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 40
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox29.Vmc = 1
        Me.DmsTextBox29.WordWrap = False
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.AIPrompt = ""
        Me.DmsTextBox23.Amc = 14
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.Enabled = False
        Me.DmsTextBox23.HintText = ""
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(1001, 205)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.ReadOnly = False
        Me.DmsTextBox23.RecordName = "ClockCardDetails"
        Me.DmsTextBox23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 46
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox23.Vmc = 7
        Me.DmsTextBox23.WordWrap = False
        '
        'tableClockings
        '
        Me.tableClockings.AllowManualSort = False
        Me.tableClockings.AllowMultiSelect = False
        Me.tableClockings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableClockings.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableClockings.Appearance.Options.UseFont = True
        Me.tableClockings.Backcolor = System.Drawing.Color.Empty
        Me.tableClockings.CacheResults = False
        Me.tableClockings.Checked = False
        Me.tableClockings.Cols = 0
        Me.tableClockings.ColumnAutoSize = True
        Me.tableClockings.DmsDataControl = Nothing
        Me.tableClockings.Location = New System.Drawing.Point(9, 3)
        Me.tableClockings.Name = "tableClockings"
        Me.tableClockings.NoRefresh = False
        Me.tableClockings.Size = New System.Drawing.Size(1490, 198)
        Me.tableClockings.TabIndex = 47
        Me.tableClockings.TableStyle = DorleVo.DmsTable.Style.CoolWithButtons
        '
        'Label13
        '
        Me.Label13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Appearance.Options.UseFont = True
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(1132, 139)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 16)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "Total"
        Me.Label13.TextAlign = "MiddleRight"
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.AIPrompt = ""
        Me.DmsTextBox30.Amc = 3
        Me.DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox30.Appearance.Options.UseFont = True
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.Enabled = False
        Me.DmsTextBox30.HintText = ""
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(1131, 204)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.ReadOnly = False
        Me.DmsTextBox30.RecordName = "ClockCardTots"
        Me.DmsTextBox30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 51
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox30.Vmc = 0
        Me.DmsTextBox30.WordWrap = False
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.AIPrompt = ""
        Me.DmsTextBox31.Amc = 2
        Me.DmsTextBox31.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox31.Appearance.Options.UseFont = True
        Me.DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox31.DmsDataControl = Nothing
        Me.DmsTextBox31.Enabled = False
        Me.DmsTextBox31.HintText = ""
        Me.DmsTextBox31.IsModified = False
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(1131, 182)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.ReadOnly = False
        Me.DmsTextBox31.RecordName = "ClockCardTots"
        Me.DmsTextBox31.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox31.SelectionStart = 0
        Me.DmsTextBox31.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox31.Svmc = 0
        Me.DmsTextBox31.TabIndex = 50
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox31.Vmc = 0
        Me.DmsTextBox31.WordWrap = False
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.AIPrompt = ""
        Me.DmsTextBox32.Amc = 1
        Me.DmsTextBox32.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox32.Appearance.Options.UseFont = True
        Me.DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.Enabled = False
        Me.DmsTextBox32.HintText = ""
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(1131, 160)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.ReadOnly = False
        Me.DmsTextBox32.RecordName = "ClockCardTots"
        Me.DmsTextBox32.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox32.SelectionStart = 0
        Me.DmsTextBox32.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 49
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox32.Vmc = 0
        Me.DmsTextBox32.WordWrap = False
        '
        'Label14
        '
        Me.Label14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Appearance.Options.UseFont = True
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(11, 273)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 12)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "Utilisation %"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox33
        '
        Me.DmsTextBox33.AIPrompt = ""
        Me.DmsTextBox33.Amc = 4
        Me.DmsTextBox33.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox33.Appearance.Options.UseFont = True
        Me.DmsTextBox33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox33.DmsDataControl = Nothing
        Me.DmsTextBox33.Enabled = False
        Me.DmsTextBox33.HintText = ""
        Me.DmsTextBox33.IsModified = False
        Me.DmsTextBox33.IsSage = False
        Me.DmsTextBox33.Location = New System.Drawing.Point(112, 270)
        Me.DmsTextBox33.MultiLine = False
        Me.DmsTextBox33.MultiLineSeperator = "ü"
        Me.DmsTextBox33.Name = "DmsTextBox33"
        Me.DmsTextBox33.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox33.Password = False
        Me.DmsTextBox33.ReadOnly = False
        Me.DmsTextBox33.RecordName = "ClockCardTots"
        Me.DmsTextBox33.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox33.SelectionStart = 0
        Me.DmsTextBox33.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox33.Svmc = 0
        Me.DmsTextBox33.TabIndex = 53
        Me.DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox33.Vmc = 1
        Me.DmsTextBox33.WordWrap = False
        '
        'DmsTextBox34
        '
        Me.DmsTextBox34.AIPrompt = ""
        Me.DmsTextBox34.Amc = 4
        Me.DmsTextBox34.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox34.Appearance.Options.UseFont = True
        Me.DmsTextBox34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox34.DmsDataControl = Nothing
        Me.DmsTextBox34.Enabled = False
        Me.DmsTextBox34.HintText = ""
        Me.DmsTextBox34.IsModified = False
        Me.DmsTextBox34.IsSage = False
        Me.DmsTextBox34.Location = New System.Drawing.Point(261, 271)
        Me.DmsTextBox34.MultiLine = False
        Me.DmsTextBox34.MultiLineSeperator = "ü"
        Me.DmsTextBox34.Name = "DmsTextBox34"
        Me.DmsTextBox34.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox34.Password = False
        Me.DmsTextBox34.ReadOnly = False
        Me.DmsTextBox34.RecordName = "ClockCardTots"
        Me.DmsTextBox34.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox34.SelectionStart = 0
        Me.DmsTextBox34.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox34.Svmc = 0
        Me.DmsTextBox34.TabIndex = 54
        Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox34.Vmc = 2
        Me.DmsTextBox34.WordWrap = False
        '
        'DmsTextBox35
        '
        Me.DmsTextBox35.AIPrompt = ""
        Me.DmsTextBox35.Amc = 4
        Me.DmsTextBox35.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox35.Appearance.Options.UseFont = True
        Me.DmsTextBox35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox35.DmsDataControl = Nothing
        Me.DmsTextBox35.Enabled = False
        Me.DmsTextBox35.HintText = ""
        Me.DmsTextBox35.IsModified = False
        Me.DmsTextBox35.IsSage = False
        Me.DmsTextBox35.Location = New System.Drawing.Point(409, 271)
        Me.DmsTextBox35.MultiLine = False
        Me.DmsTextBox35.MultiLineSeperator = "ü"
        Me.DmsTextBox35.Name = "DmsTextBox35"
        Me.DmsTextBox35.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox35.Password = False
        Me.DmsTextBox35.ReadOnly = False
        Me.DmsTextBox35.RecordName = "ClockCardTots"
        Me.DmsTextBox35.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox35.SelectionStart = 0
        Me.DmsTextBox35.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox35.Svmc = 0
        Me.DmsTextBox35.TabIndex = 55
        Me.DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox35.Vmc = 3
        Me.DmsTextBox35.WordWrap = False
        '
        'DmsTextBox36
        '
        Me.DmsTextBox36.AIPrompt = ""
        Me.DmsTextBox36.Amc = 4
        Me.DmsTextBox36.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox36.Appearance.Options.UseFont = True
        Me.DmsTextBox36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox36.DmsDataControl = Nothing
        Me.DmsTextBox36.Enabled = False
        Me.DmsTextBox36.HintText = ""
        Me.DmsTextBox36.IsModified = False
        Me.DmsTextBox36.IsSage = False
        Me.DmsTextBox36.Location = New System.Drawing.Point(557, 271)
        Me.DmsTextBox36.MultiLine = False
        Me.DmsTextBox36.MultiLineSeperator = "ü"
        Me.DmsTextBox36.Name = "DmsTextBox36"
        Me.DmsTextBox36.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox36.Password = False
        Me.DmsTextBox36.ReadOnly = False
        Me.DmsTextBox36.RecordName = "ClockCardTots"
        Me.DmsTextBox36.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox36.SelectionStart = 0
        Me.DmsTextBox36.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox36.Svmc = 0
        Me.DmsTextBox36.TabIndex = 56
        Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox36.Vmc = 4
        Me.DmsTextBox36.WordWrap = False
        '
        'DmsTextBox37
        '
        Me.DmsTextBox37.AIPrompt = ""
        Me.DmsTextBox37.Amc = 4
        Me.DmsTextBox37.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox37.Appearance.Options.UseFont = True
        Me.DmsTextBox37.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox37.DmsDataControl = Nothing
        Me.DmsTextBox37.Enabled = False
        Me.DmsTextBox37.HintText = ""
        Me.DmsTextBox37.IsModified = False
        Me.DmsTextBox37.IsSage = False
        Me.DmsTextBox37.Location = New System.Drawing.Point(705, 271)
        Me.DmsTextBox37.MultiLine = False
        Me.DmsTextBox37.MultiLineSeperator = "ü"
        Me.DmsTextBox37.Name = "DmsTextBox37"
        Me.DmsTextBox37.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox37.Password = False
        Me.DmsTextBox37.ReadOnly = False
        Me.DmsTextBox37.RecordName = "ClockCardTots"
        Me.DmsTextBox37.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox37.SelectionStart = 0
        Me.DmsTextBox37.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox37.Svmc = 0
        Me.DmsTextBox37.TabIndex = 57
        Me.DmsTextBox37.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox37.Vmc = 5
        Me.DmsTextBox37.WordWrap = False
        '
        'DmsTextBox38
        '
        Me.DmsTextBox38.AIPrompt = ""
        Me.DmsTextBox38.Amc = 4
        Me.DmsTextBox38.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox38.Appearance.Options.UseFont = True
        Me.DmsTextBox38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox38.DmsDataControl = Nothing
        Me.DmsTextBox38.Enabled = False
        Me.DmsTextBox38.HintText = ""
        Me.DmsTextBox38.IsModified = False
        Me.DmsTextBox38.IsSage = False
        Me.DmsTextBox38.Location = New System.Drawing.Point(853, 271)
        Me.DmsTextBox38.MultiLine = False
        Me.DmsTextBox38.MultiLineSeperator = "ü"
        Me.DmsTextBox38.Name = "DmsTextBox38"
        Me.DmsTextBox38.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox38.Password = False
        Me.DmsTextBox38.ReadOnly = False
        Me.DmsTextBox38.RecordName = "ClockCardTots"
        Me.DmsTextBox38.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox38.SelectionStart = 0
        Me.DmsTextBox38.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox38.Svmc = 0
        Me.DmsTextBox38.TabIndex = 58
        Me.DmsTextBox38.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox38.Vmc = 6
        Me.DmsTextBox38.WordWrap = False
        '
        'DmsTextBox39
        '
        Me.DmsTextBox39.AIPrompt = ""
        Me.DmsTextBox39.Amc = 4
        Me.DmsTextBox39.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox39.Appearance.Options.UseFont = True
        Me.DmsTextBox39.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox39.DmsDataControl = Nothing
        Me.DmsTextBox39.Enabled = False
        Me.DmsTextBox39.HintText = ""
        Me.DmsTextBox39.IsModified = False
        Me.DmsTextBox39.IsSage = False
        Me.DmsTextBox39.Location = New System.Drawing.Point(1001, 271)
        Me.DmsTextBox39.MultiLine = False
        Me.DmsTextBox39.MultiLineSeperator = "ü"
        Me.DmsTextBox39.Name = "DmsTextBox39"
        Me.DmsTextBox39.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox39.Password = False
        Me.DmsTextBox39.ReadOnly = False
        Me.DmsTextBox39.RecordName = "ClockCardTots"
        Me.DmsTextBox39.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox39.SelectionStart = 0
        Me.DmsTextBox39.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox39.Svmc = 0
        Me.DmsTextBox39.TabIndex = 59
        Me.DmsTextBox39.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox39.Vmc = 7
        Me.DmsTextBox39.WordWrap = False
        '
        'DmsTextBox40
        '
        Me.DmsTextBox40.AIPrompt = ""
        Me.DmsTextBox40.Amc = 4
        Me.DmsTextBox40.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox40.Appearance.Options.UseFont = True
        Me.DmsTextBox40.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox40.DmsDataControl = Nothing
        Me.DmsTextBox40.Enabled = False
        Me.DmsTextBox40.HintText = ""
        Me.DmsTextBox40.IsModified = False
        Me.DmsTextBox40.IsSage = False
        Me.DmsTextBox40.Location = New System.Drawing.Point(1131, 270)
        Me.DmsTextBox40.MultiLine = False
        Me.DmsTextBox40.MultiLineSeperator = "ü"
        Me.DmsTextBox40.Name = "DmsTextBox40"
        Me.DmsTextBox40.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox40.Password = False
        Me.DmsTextBox40.ReadOnly = False
        Me.DmsTextBox40.RecordName = "ClockCardTots"
        Me.DmsTextBox40.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox40.SelectionStart = 0
        Me.DmsTextBox40.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox40.Svmc = 0
        Me.DmsTextBox40.TabIndex = 60
        Me.DmsTextBox40.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox40.Vmc = 8
        Me.DmsTextBox40.WordWrap = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl1.Location = New System.Drawing.Point(9, 26)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabClock
        Me.TabControl1.Size = New System.Drawing.Size(1511, 245)
        Me.TabControl1.TabIndex = 61
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabClock, Me.tabInvoice})
        '
        'tabClock
        '
        Me.tabClock.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabClock.Appearance.PageClient.Options.UseBackColor = True
        Me.tabClock.Controls.Add(Me.tableClockings)
        Me.tabClock.Name = "tabClock"
        Me.tabClock.Size = New System.Drawing.Size(1507, 204)
        Me.tabClock.Text = "Clocking Analysis"
        '
        'tabInvoice
        '
        Me.tabInvoice.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabInvoice.Appearance.PageClient.Options.UseBackColor = True
        Me.tabInvoice.Controls.Add(Me.tableInvoice)
        Me.tabInvoice.Name = "tabInvoice"
        Me.tabInvoice.Size = New System.Drawing.Size(1507, 204)
        Me.tabInvoice.Text = "Invoice Analysis"
        '
        'tableInvoice
        '
        Me.tableInvoice.AllowManualSort = False
        Me.tableInvoice.AllowMultiSelect = False
        Me.tableInvoice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableInvoice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableInvoice.Appearance.Options.UseFont = True
        Me.tableInvoice.Backcolor = System.Drawing.Color.Empty
        Me.tableInvoice.CacheResults = False
        Me.tableInvoice.Checked = False
        Me.tableInvoice.Cols = 0
        Me.tableInvoice.ColumnAutoSize = True
        Me.tableInvoice.DmsDataControl = Nothing
        Me.tableInvoice.Location = New System.Drawing.Point(9, 3)
        Me.tableInvoice.Name = "tableInvoice"
        Me.tableInvoice.NoRefresh = False
        Me.tableInvoice.Size = New System.Drawing.Size(1490, 198)
        Me.tableInvoice.TabIndex = 0
        Me.tableInvoice.TableStyle = DorleVo.DmsTable.Style.CoolWithButtons
        '
        'DmsTextBox41
        '
        Me.DmsTextBox41.AIPrompt = ""
        Me.DmsTextBox41.Amc = 5
        Me.DmsTextBox41.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox41.Appearance.Options.UseFont = True
        Me.DmsTextBox41.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox41.DmsDataControl = Nothing
        Me.DmsTextBox41.Enabled = False
        Me.DmsTextBox41.HintText = ""
        Me.DmsTextBox41.IsModified = False
        Me.DmsTextBox41.IsSage = False
        Me.DmsTextBox41.Location = New System.Drawing.Point(1131, 226)
        Me.DmsTextBox41.MultiLine = False
        Me.DmsTextBox41.MultiLineSeperator = "ü"
        Me.DmsTextBox41.Name = "DmsTextBox41"
        Me.DmsTextBox41.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox41.Password = False
        Me.DmsTextBox41.ReadOnly = False
        Me.DmsTextBox41.RecordName = "ClockCardTots"
        Me.DmsTextBox41.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox41.SelectionStart = 0
        Me.DmsTextBox41.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox41.Svmc = 0
        Me.DmsTextBox41.TabIndex = 70
        Me.DmsTextBox41.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox41.Vmc = 8
        Me.DmsTextBox41.WordWrap = False
        '
        'DmsTextBox42
        '
        Me.DmsTextBox42.AIPrompt = ""
        Me.DmsTextBox42.Amc = 5
        Me.DmsTextBox42.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox42.Appearance.Options.UseFont = True
        Me.DmsTextBox42.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox42.DmsDataControl = Nothing
        Me.DmsTextBox42.Enabled = False
        Me.DmsTextBox42.HintText = ""
        Me.DmsTextBox42.IsModified = False
        Me.DmsTextBox42.IsSage = False
        Me.DmsTextBox42.Location = New System.Drawing.Point(1001, 227)
        Me.DmsTextBox42.MultiLine = False
        Me.DmsTextBox42.MultiLineSeperator = "ü"
        Me.DmsTextBox42.Name = "DmsTextBox42"
        Me.DmsTextBox42.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox42.Password = False
        Me.DmsTextBox42.ReadOnly = False
        Me.DmsTextBox42.RecordName = "ClockCardTots"
        Me.DmsTextBox42.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox42.SelectionStart = 0
        Me.DmsTextBox42.Size = New System.Drawing.Size(40, 20)
        Me.DmsTextBox42.Svmc = 0
        Me.DmsTextBox42.TabIndex = 69
        Me.DmsTextBox42.Type = DorleVo.DmsTextBox.DataType.Numbers
        Me.DmsTextBox42.Vmc = 7
        Me.DmsTextBox42.WordWrap = False
        '
        'DmsTextBox43
        '
        Me.DmsTextBox43.AIPrompt = ""
        Me.DmsTextBox43.Amc = 5
        Me.DmsTextBox43.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox43.Appearance.Options.UseFont = True
        Me.DmsTextBox43.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox43.DmsDataControl = Nothing
        Me.DmsTextBox43.Enabled = False
        Me.DmsTextBox43.HintText = ""
        Me.DmsTextBox43.IsModified = False
        Me.DmsTextBox43.IsSage = False
        Me.DmsTextBox43.Location = New System.Drawing.Point(853, 227)
        Me.DmsTextBox43.MultiLine = False
        Me.DmsTextBox43.MultiLineSeperator = "ü"
        Me.DmsTextBox43.Name = "DmsTextBox43"
        Me.DmsTextBox43.Padding = New System.Windows.Forms.Padding(1)
    End Sub

End Class
