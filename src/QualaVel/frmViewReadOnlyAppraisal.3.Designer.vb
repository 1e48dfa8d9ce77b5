Imports System.ComponentModel
Imports DevExpress.XtraEditors

Partial Public Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(248, 24)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "Appraisal"
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 99
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.NumericUserLocale
        Me.DmsTextBox9.Vmc = 0
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 94
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.Enabled = False
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(88, 24)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "Appraisal"
        Me.DmsTextBox11.SelectionStart = CType(0, Object)
        Me.DmsTextBox11.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 98
        Me.DmsTextBox11.TabStop = False
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox11.Vmc = 0
        '
        'Label47
        '
        Me.Label47.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Appearance.Options.UseBackColor = True
        Me.Label47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label47.ImageAlign = "Default"
        Me.Label47.Location = New System.Drawing.Point(8, 48)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(94, 13)
        Me.Label47.TabIndex = 30
        Me.Label47.Text = "Underwritten Notes"
        Me.Label47.TextAlign = "MiddleLeft"
        '
        'Label48
        '
        Me.Label48.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Appearance.Options.UseBackColor = True
        Me.Label48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label48.ImageAlign = "Default"
        Me.Label48.Location = New System.Drawing.Point(168, 24)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(70, 13)
        Me.Label48.TabIndex = 29
        Me.Label48.Text = "Valuation Date"
        Me.Label48.TextAlign = "MiddleRight"
        '
        'Label78
        '
        Me.Label78.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Appearance.Options.UseBackColor = True
        Me.Label78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label78.ImageAlign = "Default"
        Me.Label78.Location = New System.Drawing.Point(0, 24)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(63, 13)
        Me.Label78.TabIndex = 27
        Me.Label78.Text = "PX Allowance"
        Me.Label78.TextAlign = "MiddleRight"
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox19.Controls.Add(Me.pnlVal)
        Me.GroupBox19.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox19.Controls.Add(Me.Label28)
        Me.GroupBox19.Controls.Add(Me.dmsTxtOfferPr)
        Me.GroupBox19.Controls.Add(Me.Label10)
        Me.GroupBox19.Location = New System.Drawing.Point(360, 96)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(536, 432)
        Me.GroupBox19.TabIndex = 147
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Prices"
        '
        'pnlVal
        '
        Me.pnlVal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlVal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlVal.Controls.Add(Me.Panel4)
        Me.pnlVal.Controls.Add(Me.Panel3)
        Me.pnlVal.Controls.Add(Me.Panel2)
        Me.pnlVal.Controls.Add(Me.Panel1)
        Me.pnlVal.Controls.Add(Me.Label74)
        Me.pnlVal.Controls.Add(Me.Label73)
        Me.pnlVal.Controls.Add(Me.Label72)
        Me.pnlVal.Location = New System.Drawing.Point(8, 48)
        Me.pnlVal.Name = "pnlVal"
        Me.pnlVal.Size = New System.Drawing.Size(512, 376)
        Me.pnlVal.TabIndex = 158
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblGlassDatePrevious)
        Me.Panel4.Controls.Add(Me.Label97)
        Me.Panel4.Controls.Add(Me.Label91)
        Me.Panel4.Controls.Add(Me.lblGlassPreviousTrade)
        Me.Panel4.Controls.Add(Me.lblGlassPreviousAdj)
        Me.Panel4.Controls.Add(Me.Label94)
        Me.Panel4.Controls.Add(Me.Label95)
        Me.Panel4.Location = New System.Drawing.Point(8, 304)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(408, 64)
        Me.Panel4.TabIndex = 173
        '
        'lblGlassDatePrevious
        '
        Me.lblGlassDatePrevious.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGlassDatePrevious.ImageAlign = "Default"
        Me.lblGlassDatePrevious.Location = New System.Drawing.Point(40, 32)
        Me.lblGlassDatePrevious.Name = "lblGlassDatePrevious"
        Me.lblGlassDatePrevious.Size = New System.Drawing.Size(56, 13)
        Me.lblGlassDatePrevious.TabIndex = 173
        Me.lblGlassDatePrevious.Text = "31/12/2013"
        Me.lblGlassDatePrevious.TextAlign = "MiddleRight"
        '
        'Label97
        '
        Me.Label97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label97.ImageAlign = "Default"
        Me.Label97.Location = New System.Drawing.Point(8, 32)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(23, 13)
        Me.Label97.TabIndex = 172
        Me.Label97.Text = "Date"
        Me.Label97.TextAlign = "MiddleLeft"
        '
        'Label91
        '
        Me.Label91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label91.ImageAlign = "Default"
        Me.Label91.Location = New System.Drawing.Point(8, 8)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(45, 13)
        Me.Label91.TabIndex = 170
        Me.Label91.Text = "Previous:"
        Me.Label91.TextAlign = "MiddleLeft"
        '
        'lblGlassPreviousTrade
        '
        Me.lblGlassPreviousTrade.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGlassPreviousTrade.ImageAlign = "Default"
        Me.lblGlassPreviousTrade.Location = New System.Drawing.Point(248, 32)
        Me.lblGlassPreviousTrade.Name = "lblGlassPreviousTrade"
        Me.lblGlassPreviousTrade.Size = New System.Drawing.Size(58, 13)
        Me.lblGlassPreviousTrade.TabIndex = 166
        Me.lblGlassPreviousTrade.Text = "£100000.00"
        Me.lblGlassPreviousTrade.TextAlign = "TopRight"
        '
        'lblGlassPreviousAdj
        '
        Me.lblGlassPreviousAdj.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGlassPreviousAdj.ImageAlign = "Default"
        Me.lblGlassPreviousAdj.Location = New System.Drawing.Point(176, 32)
        Me.lblGlassPreviousAdj.Name = "lblGlassPreviousAdj"
        Me.lblGlassPreviousAdj.Size = New System.Drawing.Size(58, 13)
        Me.lblGlassPreviousAdj.TabIndex = 165
        Me.lblGlassPreviousAdj.Text = "£100000.00"
        Me.lblGlassPreviousAdj.TextAlign = "TopRight"
        '
        'Label94
        '
        Me.Label94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label94.ImageAlign = "Default"
        Me.Label94.Location = New System.Drawing.Point(248, 8)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(28, 13)
        Me.Label94.TabIndex = 164
        Me.Label94.Text = "Trade"
        Me.Label94.TextAlign = "TopRight"
        '
        'Label95
        '
        Me.Label95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label95.ImageAlign = "Default"
        Me.Label95.Location = New System.Drawing.Point(144, 8)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(43, 13)
        Me.Label95.TabIndex = 163
        Me.Label95.Text = "Adjusted"
        Me.Label95.TextAlign = "TopRight"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label90)
        Me.Panel3.Controls.Add(Me.lblGlassesTrade)
        Me.Panel3.Controls.Add(Me.lblGlassesAdjusted)
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Location = New System.Drawing.Point(8, 232)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(408, 64)
        Me.Panel3.TabIndex = 172
        '
        'Label90
        '
        Me.Label90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label90.ImageAlign = "Default"
        Me.Label90.Location = New System.Drawing.Point(8, 8)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(41, 13)
        Me.Label90.TabIndex = 170
        Me.Label90.Text = "Current:"
        Me.Label90.TextAlign = "MiddleLeft"
        '
        'lblGlassesTrade
        '
        Me.lblGlassesTrade.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGlassesTrade.ImageAlign = "Default"
        Me.lblGlassesTrade.Location = New System.Drawing.Point(248, 32)
        Me.lblGlassesTrade.Name = "lblGlassesTrade"
        Me.lblGlassesTrade.Size = New System.Drawing.Size(58, 13)
        Me.lblGlassesTrade.TabIndex = 166
        Me.lblGlassesTrade.Text = "£100000.00"
        Me.lblGlassesTrade.TextAlign = "TopRight"
        '
        'lblGlassesAdjusted
        '
        Me.lblGlassesAdjusted.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGlassesAdjusted.ImageAlign = "Default"
        Me.lblGlassesAdjusted.Location = New System.Drawing.Point(176, 32)
        Me.lblGlassesAdjusted.Name = "lblGlassesAdjusted"
        Me.lblGlassesAdjusted.Size = New System.Drawing.Size(58, 13)
        Me.lblGlassesAdjusted.TabIndex = 165
        Me.lblGlassesAdjusted.Text = "£100000.00"
        Me.lblGlassesAdjusted.TextAlign = "TopRight"
        '
        'Label40
        '
        Me.Label40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label40.ImageAlign = "Default"
        Me.Label40.Location = New System.Drawing.Point(248, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(28, 13)
        Me.Label40.TabIndex = 164
        Me.Label40.Text = "Trade"
        Me.Label40.TextAlign = "TopRight"
        '
        'Label41
        '
        Me.Label41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label41.ImageAlign = "Default"
        Me.Label41.Location = New System.Drawing.Point(144, 8)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(43, 13)
        Me.Label41.TabIndex = 163
        Me.Label41.Text = "Adjusted"
        Me.Label41.TextAlign = "TopRight"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblCapDatePrevious)
        Me.Panel2.Controls.Add(Me.Label88)
        Me.Panel2.Controls.Add(Me.Label76)
        Me.Panel2.Controls.Add(Me.lblCapPreviousBelowAve)
        Me.Panel2.Controls.Add(Me.lblCapPreviousAve)
        Me.Panel2.Controls.Add(Me.lblCapPreviousClean)
        Me.Panel2.Controls.Add(Me.Label85)
        Me.Panel2.Controls.Add(Me.Label86)
        Me.Panel2.Controls.Add(Me.Label87)
        Me.Panel2.Location = New System.Drawing.Point(8, 136)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(408, 64)
        Me.Panel2.TabIndex = 171
        '
        'lblCapDatePrevious
        '
        Me.lblCapDatePrevious.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCapDatePrevious.ImageAlign = "Default"
        Me.lblCapDatePrevious.Location = New System.Drawing.Point(40, 32)
        Me.lblCapDatePrevious.Name = "lblCapDatePrevious"
        Me.lblCapDatePrevious.Size = New System.Drawing.Size(56, 13)
        Me.lblCapDatePrevious.TabIndex = 171
        Me.lblCapDatePrevious.Text = "31/12/2013"
        Me.lblCapDatePrevious.TextAlign = "MiddleRight"
        '
        'Label88
        '
        Me.Label88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label88.ImageAlign = "Default"
        Me.Label88.Location = New System.Drawing.Point(8, 32)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(23, 13)
        Me.Label88.TabIndex = 170
        Me.Label88.Text = "Date"
        Me.Label88.TextAlign = "MiddleLeft"
        '
        'Label76
        '
        Me.Label76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label76.ImageAlign = "Default"
        Me.Label76.Location = New System.Drawing.Point(8, 8)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(45, 13)
        Me.Label76.TabIndex = 169
        Me.Label76.Text = "Previous:"
        Me.Label76.TextAlign = "MiddleLeft"
        '
        'lblCapPreviousBelowAve
        '
        Me.lblCapPreviousBelowAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCapPreviousBelowAve.ImageAlign = "Default"
        Me.lblCapPreviousBelowAve.Location = New System.Drawing.Point(328, 32)
        Me.lblCapPreviousBelowAve.Name = "lblCapPreviousBelowAve"
        Me.lblCapPreviousBelowAve.Size = New System.Drawing.Size(58, 13)
        Me.lblCapPreviousBelowAve.TabIndex = 162
        Me.lblCapPreviousBelowAve.Text = "£100000.00"
        Me.lblCapPreviousBelowAve.TextAlign = "TopRight"
        '
        'lblCapPreviousAve
        '
        Me.lblCapPreviousAve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCapPreviousAve.ImageAlign = "Default"
        Me.lblCapPreviousAve.Location = New System.Drawing.Point(248, 32)
        Me.lblCapPreviousAve.Name = "lblCapPreviousAve"
        Me.lblCapPreviousAve.Size = New System.Drawing.Size(58, 13)
        Me.lblCapPreviousAve.TabIndex = 161
        Me.lblCapPreviousAve.Text = "£100000.00"
        Me.lblCapPreviousAve.TextAlign = "TopRight"
        '
        'lblCapPreviousClean
        '
        Me.lblCapPreviousClean.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCapPreviousClean.ImageAlign = "Default"
        Me.lblCapPreviousClean.Location = New System.Drawing.Point(176, 32)
        Me.lblCapPreviousClean.Name = "lblCapPreviousClean"
        Me.lblCapPreviousClean.Size = New System.Drawing.Size(58, 13)
        Me.lblCapPreviousClean.TabIndex = 160
        Me.lblCapPreviousClean.Text = "£100000.00"
        Me.lblCapPreviousClean.TextAlign = "TopRight"
        '
        'Label85
        '
        Me.Label85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label85.ImageAlign = "Default"
        Me.Label85.Location = New System.Drawing.Point(336, 8)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(52, 13)
        Me.Label85.TabIndex = 159
        Me.Label85.Text = "< Average"
        Me.Label85.TextAlign = "TopRight"
        '
        'Label86
        '
        Me.Label86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label86.ImageAlign = "Default"
        Me.Label86.Location = New System.Drawing.Point(256, 8)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(41, 13)
        Me.Label86.TabIndex = 158
        Me.Label86.Text = "Average"
        Me.Label86.TextAlign = "TopRight"
        '
        'Label87
        '
        Me.Label87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label87.ImageAlign = "Default"
        Me.Label87.Location = New System.Drawing.Point(200, 8)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(27, 13)
        Me.Label87.TabIndex = 157
        Me.Label87.Text = "Clean"
        Me.Label87.TextAlign = "TopRight"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.lblCapBelowAvg)
        Me.Panel1.Controls.Add(Me.lblCapAvg)
        Me.Panel1.Controls.Add(Me.lblCapClean)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Location = New System.Drawing.Point(8, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(408, 64)
        Me.Panel1.TabIndex = 170
        '
        'Label75
        '
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label75.ImageAlign = "Default"
        Me.Label75.Location = New System.Drawing.Point(8, 8)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(41, 13)
        Me.Label75.TabIndex = 169
        Me.Label75.Text = "Current:"
        Me.Label75.TextAlign = "MiddleLeft"
        '
        'lblCapBelowAvg
        '
        Me.lblCapBelowAvg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCapBelowAvg.ImageAlign = "Default"
        Me.lblCapBelowAvg.Location = New System.Drawing.Point(328, 32)
        Me.lblCapBelowAvg.Name = "lblCapBelowAvg"
        Me.lblCapBelowAvg.Size = New System.Drawing.Size(58, 13)
        Me.lblCapBelowAvg.TabIndex = 162
        Me.lblCapBelowAvg.Text = "£100000.00"
        Me.lblCapBelowAvg.TextAlign = "TopRight"
        '
        'lblCapAvg
        '
        Me.lblCapAvg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCapAvg.ImageAlign = "Default"
        Me.lblCapAvg.Location = New System.Drawing.Point(248, 32)
        Me.lblCapAvg.Name = "lblCapAvg"
        Me.lblCapAvg.Size = New System.Drawing.Size(58, 13)
        Me.lblCapAvg.TabIndex = 161
        Me.lblCapAvg.Text = "£100000.00"
        Me.lblCapAvg.TextAlign = "TopRight"
        '
        'lblCapClean
        '
        Me.lblCapClean.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCapClean.ImageAlign = "Default"
        Me.lblCapClean.Location = New System.Drawing.Point(176, 32)
        Me.lblCapClean.Name = "lblCapClean"
        Me.lblCapClean.Size = New System.Drawing.Size(58, 13)
        Me.lblCapClean.TabIndex = 160
        Me.lblCapClean.Text = "£100000.00"
        Me.lblCapClean.TextAlign = "TopRight"
        '
        'Label38
        '
        Me.Label38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label38.ImageAlign = "Default"
        Me.Label38.Location = New System.Drawing.Point(336, 8)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(52, 13)
        Me.Label38.TabIndex = 159
        Me.Label38.Text = "< Average"
        Me.Label38.TextAlign = "TopRight"
        '
        'Label37
        '
        Me.Label37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label37.ImageAlign = "Default"
        Me.Label37.Location = New System.Drawing.Point(256, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 13)
        Me.Label37.TabIndex = 158
        Me.Label37.Text = "Average"
        Me.Label37.TextAlign = "TopRight"
        '
        'Label26
        '
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = "Default"
        Me.Label26.Location = New System.Drawing.Point(200, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 13)
        Me.Label26.TabIndex = 157
        Me.Label26.Text = "Clean"
        Me.Label26.TextAlign = "TopRight"
        '
        'Label74
        '
        Me.Label74.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Appearance.Options.UseFont = True
        Me.Label74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label74.ImageAlign = "Default"
        Me.Label74.Location = New System.Drawing.Point(8, 208)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(31, 13)
        Me.Label74.TabIndex = 169
        Me.Label74.Text = "Glass"
        Me.Label74.TextAlign = "MiddleLeft"
        '
        'Label73
        '
        Me.Label73.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Appearance.Options.UseFont = True
        Me.Label73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label73.ImageAlign = "Default"
        Me.Label73.Location = New System.Drawing.Point(8, 40)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(24, 13)
        Me.Label73.TabIndex = 168
        Me.Label73.Text = "CAP"
        Me.Label73.TextAlign = "MiddleLeft"
        '
        'Label72
        '
        Me.Label72.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Appearance.Options.UseFont = True
        Me.Label72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label72.ImageAlign = "Default"
        Me.Label72.Location = New System.Drawing.Point(8, 8)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(163, 16)
        Me.Label72.TabIndex = 167
        Me.Label72.Text = "Independent Valuations"
        Me.Label72.TextAlign = "MiddleLeft"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 93
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(248, 24)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Appraisal"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 90
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox3.Vmc = 0
        '
        'Label28
        '
        Me.Label28.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Appearance.Options.UseBackColor = True
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = "Default"
        Me.Label28.Location = New System.Drawing.Point(184, 24)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(50, 13)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "PX RFL Val"
        Me.Label28.TextAlign = "MiddleRight"
        '
        'dmsTxtOfferPr
        '
        Me.dmsTxtOfferPr.Amc = 92
        Me.dmsTxtOfferPr.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtOfferPr.Appearance.Options.UseFont = True
        Me.dmsTxtOfferPr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtOfferPr.DmsDataControl = Nothing
        Me.dmsTxtOfferPr.Enabled = False
        Me.dmsTxtOfferPr.IsModified = False
        Me.dmsTxtOfferPr.IsSage = False
        Me.dmsTxtOfferPr.Location = New System.Drawing.Point(96, 24)
        Me.dmsTxtOfferPr.MultiLine = False
        Me.dmsTxtOfferPr.MultiLineSeperator = "ü"
        Me.dmsTxtOfferPr.Name = "dmsTxtOfferPr"
        Me.dmsTxtOfferPr.Password = False
        Me.dmsTxtOfferPr.RecordName = "Appraisal"
        Me.dmsTxtOfferPr.SelectionStart = CType(0, Object)
        Me.dmsTxtOfferPr.Size = New System.Drawing.Size(80, 24)
        Me.dmsTxtOfferPr.Svmc = 0
        Me.dmsTxtOfferPr.TabIndex = 89
        Me.dmsTxtOfferPr.Type = DorleVo.DmsTextBox.DataType.String
        Me.dmsTxtOfferPr.Vmc = 0
        '
        'Label10
        '
        Me.Label10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Appearance.Options.UseBackColor = True
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = "Default"
        Me.Label10.Location = New System.Drawing.Point(8, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Stand In Value"
        Me.Label10.TextAlign = "MiddleRight"
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox18.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox18.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox18.Controls.Add(Me.Label12)
        Me.GroupBox18.Controls.Add(Me.Label13)
        Me.GroupBox18.Location = New System.Drawing.Point(360, 8)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(536, 80)
        Me.GroupBox18.TabIndex = 140
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Settlement"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 88
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(248, 24)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Appraisal"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 94
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.NumericUserLocale
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 87
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(96, 24)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Appraisal"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(80, 22)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 93
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox6.Vmc = 0
        '
        'Label12
        '
        Me.Label12.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Appearance.Options.UseBackColor = True
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = "Default"
        Me.Label12.Location = New System.Drawing.Point(208, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Date"
        Me.Label12.TextAlign = "MiddleRight"
        '
        'Label13
        '
        Me.Label13.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Appearance.Options.UseBackColor = True
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = "Default"
        Me.Label13.Location = New System.Drawing.Point(40, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 13)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Balance"
        Me.Label13.TextAlign = "MiddleRight"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox17.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox17.Controls.Add(Me.dmsTxtPrepInt)
        Me.GroupBox17.Controls.Add(Me.dmsTxtPrepMech)
        Me.GroupBox17.Controls.Add(Me.dmsTxtPrepPaint)
        Me.GroupBox17.Controls.Add(Me.Label9)
        Me.GroupBox17.Controls.Add(Me.Label8)
        Me.GroupBox17.Controls.Add(Me.Label7)
        Me.GroupBox17.Controls.Add(Me.Label5)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(344, 80)
        Me.GroupBox17.TabIndex = 135
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Reconditioning Costs"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 205
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(248, 48)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Appraisal"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 88
        Me.DmsTextBox2.TabStop = False
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox2.Vmc = 0
        '
        'dmsTxtPrepInt
        '
        Me.dmsTxtPrepInt.Amc = 86
        Me.dmsTxtPrepInt.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtPrepInt.Appearance.Options.UseFont = True
        Me.dmsTxtPrepInt.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtPrepInt.DmsDataControl = Nothing
        Me.dmsTxtPrepInt.Enabled = False
        Me.dmsTxtPrepInt.IsModified = False
        Me.dmsTxtPrepInt.IsSage = False
        Me.dmsTxtPrepInt.Location = New System.Drawing.Point(248, 24)
        Me.dmsTxtPrepInt.MultiLine = False
        Me.dmsTxtPrepInt.MultiLineSeperator = "ü"
        Me.dmsTxtPrepInt.Name = "dmsTxtPrepInt"
        Me.dmsTxtPrepInt.Password = False
        Me.dmsTxtPrepInt.RecordName = "Appraisal"
        Me.dmsTxtPrepInt.SelectionStart = CType(0, Object)
        Me.dmsTxtPrepInt.Size = New System.Drawing.Size(80, 24)
        Me.dmsTxtPrepInt.Svmc = 0
        Me.dmsTxtPrepInt.TabIndex = 87
        Me.dmsTxtPrepInt.Type = DorleVo.DmsTextBox.DataType.String
        Me.dmsTxtPrepInt.Vmc = 0
        '
        'dmsTxtPrepMech
        '
        Me.dmsTxtPrepMech.Amc = 85
        Me.dmsTxtPrepMech.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtPrepMech.Appearance.Options.UseFont = True
        Me.dmsTxtPrepMech.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtPrepMech.DmsDataControl = Nothing
        Me.dmsTxtPrepMech.Enabled = False
        Me.dmsTxtPrepMech.IsModified = False
        Me.dmsTxtPrepMech.IsSage = False
        Me.dmsTxtPrepMech.Location = New System.Drawing.Point(88, 48)
        Me.dmsTxtPrepMech.MultiLine = False
        Me.dmsTxtPrepMech.MultiLineSeperator = "ü"
        Me.dmsTxtPrepMech.Name = "dmsTxtPrepMech"
        Me.dmsTxtPrepMech.Password = False
        Me.dmsTxtPrepMech.RecordName = "Appraisal"
        Me.dmsTxtPrepMech.SelectionStart = CType(0, Object)
        Me.dmsTxtPrepMech.Size = New System.Drawing.Size(80, 24)
        Me.dmsTxtPrepMech.Svmc = 0
        Me.dmsTxtPrepMech.TabIndex = 86
        Me.dmsTxtPrepMech.Type = DorleVo.DmsTextBox.DataType.String
        Me.dmsTxtPrepMech.Vmc = 0
        '
        'dmsTxtPrepPaint
        '
        Me.dmsTxtPrepPaint.Amc = 84
        Me.dmsTxtPrepPaint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtPrepPaint.Appearance.Options.UseFont = True
        Me.dmsTxtPrepPaint.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtPrepPaint.DmsDataControl = Nothing
        Me.dmsTxtPrepPaint.Enabled = False
        Me.dmsTxtPrepPaint.IsModified = False
        Me.dmsTxtPrepPaint.IsSage = False
        Me.dmsTxtPrepPaint.Location = New System.Drawing.Point(88, 24)
        Me.dmsTxtPrepPaint.MultiLine = False
        Me.dmsTxtPrepPaint.MultiLineSeperator = "ü"
        Me.dmsTxtPrepPaint.Name = "dmsTxtPrepPaint"
        Me.dmsTxtPrepPaint.Password = False
        Me.dmsTxtPrepPaint.RecordName = "Appraisal"
        Me.dmsTxtPrepPaint.SelectionStart = CType(0, Object)
        Me.dmsTxtPrepPaint.Size = New System.Drawing.Size(80, 24)
        Me.dmsTxtPrepPaint.Svmc = 0
        Me.dmsTxtPrepPaint.TabIndex = 85
        Me.dmsTxtPrepPaint.Type = DorleVo.DmsTextBox.DataType.String
        Me.dmsTxtPrepPaint.Vmc = 0
        '
        'Label9
        '
        Me.Label9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Appearance.Options.UseBackColor = True
        Me.Label9.Appearance.Options.UseFont = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = "Default"
        Me.Label9.Location = New System.Drawing.Point(200, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Total"
        Me.Label9.TextAlign = "MiddleRight"
        '
        'Label8
        '
        Me.Label8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Appearance.Options.UseBackColor = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = "Default"
        Me.Label8.Location = New System.Drawing.Point(184, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Internal"
        Me.Label8.TextAlign = "MiddleRight"
        '
        'Label7
        '
        Me.Label7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Appearance.Options.UseBackColor = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = "Default"
        Me.Label7.Location = New System.Drawing.Point(16, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Mechanical"
        Me.Label7.TextAlign = "MiddleRight"
        '
        'Label5
        '
        Me.Label5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Appearance.Options.UseBackColor = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = "Default"
        Me.Label5.Location = New System.Drawing.Point(16, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Paintwork"
        Me.Label5.TextAlign = "MiddleRight"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox8.Controls.Add(Me.DmsTextBox15)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.DmsLookup2)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.DmsLookup3)
        Me.GroupBox8.Controls.Add(Me.Label11)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.dmsTxtGuidePr)
        Me.GroupBox8.Controls.Add(Me.dmsTxtMilAdj)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 384)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(344, 144)
        Me.GroupBox8.TabIndex = 10
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Approval"
        Me.GroupBox8.Visible = False
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 7
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.Enabled = False
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(80, 24)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "Appraisal"
        Me.DmsTextBox15.SelectionStart = CType(0, Object)
        Me.DmsTextBox15.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 117
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.NumericUserLocale
        Me.DmsTextBox15.Vmc = 0
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = "Default"
        Me.Label19.Location = New System.Drawing.Point(40, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "Date"
        Me.Label19.TextAlign = "MiddleRight"
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 6
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Appraisal"
        Me.DmsLookup2.Enabled = False
        Me.DmsLookup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(208, 24)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "6"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(120, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 115
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = "Default"
        Me.Label18.Location = New System.Drawing.Point(184, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(12, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "By"
        Me.Label18.TextAlign = "MiddleRight"
        '
        'Label20
        '
        Me.Label20.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Appearance.Options.UseBackColor = True
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = "Default"
        Me.Label20.Location = New System.Drawing.Point(168, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Status"
        Me.Label20.TextAlign = "MiddleRight"
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 5
        Me.DmsLookup3.DefaultValue = Nothing
        Me.DmsLookup3.Description = New String() {"Approval not Requested", "Approval Requested", "Approved", "Rejected"}
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Appraisal"
        Me.DmsLookup3.Enabled = False
        Me.DmsLookup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(208, 48)
        Me.DmsLookup3.LookupAmc = "0"
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = Nothing
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(120, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 116
        Me.DmsLookup3.Value = New String() {"", "0", "1", "2"}
        Me.DmsLookup3.Vmc = 0
        '
        'Label11
        '
        Me.Label11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Appearance.Options.UseBackColor = True
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = "Default"
        Me.Label11.Location = New System.Drawing.Point(8, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Guide Price"
        Me.Label11.TextAlign = "MiddleRight"
        Me.Label11.Visible = False
        '
        'Label14
        '
        Me.Label14.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Appearance.Options.UseBackColor = True
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = "Default"
        Me.Label14.Location = New System.Drawing.Point(8, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Mileage Adj"
        Me.Label14.TextAlign = "MiddleRight"
        Me.Label14.Visible = False
        '
        'dmsTxtGuidePr
        '
        Me.dmsTxtGuidePr.Amc = 91
        Me.dmsTxtGuidePr.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtGuidePr.Appearance.Options.UseFont = True
        Me.dmsTxtGuidePr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtGuidePr.DmsDataControl = Nothing
        Me.dmsTxtGuidePr.Enabled = False
        Me.dmsTxtGuidePr.IsModified = False
        Me.dmsTxtGuidePr.IsSage = False
        Me.dmsTxtGuidePr.Location = New System.Drawing.Point(80, 48)
        Me.dmsTxtGuidePr.MultiLine = False
        Me.dmsTxtGuidePr.MultiLineSeperator = "ü"
    End Sub
End Class
