Partial Class FrmEnquiryRecommendationForm
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        LabelControl91.Location = New System.Drawing.Point(26, 123)
        LabelControl91.Name = "LabelControl91"
        LabelControl91.Size = New System.Drawing.Size(47, 13)
        LabelControl91.TabIndex = 104
        LabelControl91.Text = "Monthly"
        '
        'DmsXtraTextEdit81
        '
        DmsXtraTextEdit81.Amc = 19
        DmsXtraTextEdit81.DmsDataControl = Nothing
        DmsXtraTextEdit81.IsMandatory = False
        DmsXtraTextEdit81.Location = New System.Drawing.Point(79, 150)
        DmsXtraTextEdit81.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit81.Name = "DmsXtraTextEdit81"
        DmsXtraTextEdit81.Properties.ReadOnly = True
        DmsXtraTextEdit81.QmData = Nothing
        DmsXtraTextEdit81.RecordName = "Recommendation"
        DmsXtraTextEdit81.ShowToolTips = False
        DmsXtraTextEdit81.Size = New System.Drawing.Size(61, 20)
        DmsXtraTextEdit81.Svmc = 0
        DmsXtraTextEdit81.TabIndex = 105
        DmsXtraTextEdit81.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit81.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit81.Type = DorleVo.DmsXtraTextEdit.DataType.Signed_Integer
        DmsXtraTextEdit81.Vmc = 4
        '
        'LabelControl95
        '
        LabelControl95.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl95.Location = New System.Drawing.Point(26, 153)
        LabelControl95.Name = "LabelControl95"
        LabelControl95.Size = New System.Drawing.Size(47, 13)
        LabelControl95.TabIndex = 106
        LabelControl95.Text = "Ballon"
        '
        'LabelControl100
        '
        LabelControl100.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl100.Location = New System.Drawing.Point(26, 63)
        LabelControl100.Name = "LabelControl100"
        LabelControl100.Size = New System.Drawing.Size(47, 13)
        LabelControl100.TabIndex = 108
        LabelControl100.Text = "Term"
        '
        'LabelControl99
        '
        LabelControl99.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        LabelControl99.Appearance.Options.UseFont = True
        LabelControl99.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl99.Location = New System.Drawing.Point(546, 6)
        LabelControl99.Name = "LabelControl99"
        LabelControl99.Size = New System.Drawing.Size(40, 11)
        LabelControl99.TabIndex = 100
        LabelControl99.Text = "F.R.P.A."
        '
        'DmsXtraTextEdit80
        '
        DmsXtraTextEdit80.Amc = 22
        DmsXtraTextEdit80.DmsDataControl = Nothing
        DmsXtraTextEdit80.IsMandatory = False
        DmsXtraTextEdit80.Location = New System.Drawing.Point(589, 3)
        DmsXtraTextEdit80.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit80.Name = "DmsXtraTextEdit80"
        DmsXtraTextEdit80.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        DmsXtraTextEdit80.Properties.Appearance.Options.UseFont = True
        DmsXtraTextEdit80.QmData = Nothing
        DmsXtraTextEdit80.RecordName = "Recommendation"
        DmsXtraTextEdit80.ShowToolTips = False
        DmsXtraTextEdit80.Size = New System.Drawing.Size(35, 18)
        DmsXtraTextEdit80.Svmc = 0
        DmsXtraTextEdit80.TabIndex = 99
        DmsXtraTextEdit80.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit80.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit80.Type = DorleVo.DmsXtraTextEdit.DataType.Unsigned_Integer
        DmsXtraTextEdit80.Vmc = 1
        '
        'LabelControl82
        '
        LabelControl82.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl82.Location = New System.Drawing.Point(468, 63)
        LabelControl82.Name = "LabelControl82"
        LabelControl82.Size = New System.Drawing.Size(47, 13)
        LabelControl82.TabIndex = 96
        LabelControl82.Text = "Term"
        '
        'DmsXtraTextEdit63
        '
        DmsXtraTextEdit63.Amc = 21
        DmsXtraTextEdit63.DmsDataControl = Nothing
        DmsXtraTextEdit63.IsMandatory = False
        DmsXtraTextEdit63.Location = New System.Drawing.Point(521, 60)
        DmsXtraTextEdit63.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit63.Name = "DmsXtraTextEdit63"
        DmsXtraTextEdit63.Properties.ReadOnly = True
        DmsXtraTextEdit63.QmData = Nothing
        DmsXtraTextEdit63.RecordName = "Recommendation"
        DmsXtraTextEdit63.ShowToolTips = False
        DmsXtraTextEdit63.Size = New System.Drawing.Size(35, 20)
        DmsXtraTextEdit63.Svmc = 0
        DmsXtraTextEdit63.TabIndex = 95
        DmsXtraTextEdit63.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit63.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit63.Type = DorleVo.DmsXtraTextEdit.DataType.Year
        DmsXtraTextEdit63.Vmc = 1
        '
        'LabelControl83
        '
        LabelControl83.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl83.Location = New System.Drawing.Point(468, 153)
        LabelControl83.Name = "LabelControl83"
        LabelControl83.Size = New System.Drawing.Size(47, 13)
        LabelControl83.TabIndex = 94
        LabelControl83.Text = "Ballon"
        '
        'DmsXtraTextEdit64
        '
        DmsXtraTextEdit64.Amc = 21
        DmsXtraTextEdit64.DmsDataControl = Nothing
        DmsXtraTextEdit64.IsMandatory = False
        DmsXtraTextEdit64.Location = New System.Drawing.Point(521, 150)
        DmsXtraTextEdit64.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit64.Name = "DmsXtraTextEdit64"
        DmsXtraTextEdit64.Properties.ReadOnly = True
        DmsXtraTextEdit64.QmData = Nothing
        DmsXtraTextEdit64.RecordName = "Recommendation"
        DmsXtraTextEdit64.ShowToolTips = False
        DmsXtraTextEdit64.Size = New System.Drawing.Size(61, 20)
        DmsXtraTextEdit64.Svmc = 0
        DmsXtraTextEdit64.TabIndex = 93
        DmsXtraTextEdit64.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit64.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit64.Type = DorleVo.DmsXtraTextEdit.DataType.Signed_Integer
        DmsXtraTextEdit64.Vmc = 4
        '
        'LabelControl84
        '
        LabelControl84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl84.Location = New System.Drawing.Point(468, 123)
        LabelControl84.Name = "LabelControl84"
        LabelControl84.Size = New System.Drawing.Size(47, 13)
        LabelControl84.TabIndex = 92
        LabelControl84.Text = "Monthly"
        '
        'DmsXtraTextEdit65
        '
        DmsXtraTextEdit65.Amc = 21
        DmsXtraTextEdit65.DmsDataControl = Nothing
        DmsXtraTextEdit65.IsMandatory = False
        DmsXtraTextEdit65.Location = New System.Drawing.Point(521, 120)
        DmsXtraTextEdit65.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit65.Name = "DmsXtraTextEdit65"
        DmsXtraTextEdit65.Properties.ReadOnly = True
        DmsXtraTextEdit65.QmData = Nothing
        DmsXtraTextEdit65.RecordName = "Recommendation"
        DmsXtraTextEdit65.ShowToolTips = False
        DmsXtraTextEdit65.Size = New System.Drawing.Size(61, 20)
        DmsXtraTextEdit65.Svmc = 0
        DmsXtraTextEdit65.TabIndex = 91
        DmsXtraTextEdit65.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit65.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit65.Type = DorleVo.DmsXtraTextEdit.DataType.Signed_Integer
        DmsXtraTextEdit65.Vmc = 3
        '
        'DmsCheckBox6
        '
        DmsCheckBox6.Amc = 21
        DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox6.DmsDataControl = Nothing
        DmsCheckBox6.enabled = True
        DmsCheckBox6.FlatStyle = Nothing
        DmsCheckBox6.Location = New System.Drawing.Point(458, 30)
        DmsCheckBox6.MenuManager = Me.RibbonControl1
        DmsCheckBox6.Name = "DmsCheckBox6"
        DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        DmsCheckBox6.Properties.Caption = "Lease Purchase"
        DmsCheckBox6.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox6.RecordName = "Recommendation"
        DmsCheckBox6.Size = New System.Drawing.Size(123, 19)
        DmsCheckBox6.Svmc = 0
        DmsCheckBox6.TabIndex = 90
        DmsCheckBox6.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        DmsCheckBox6.TextImageRelation = Nothing
        DmsCheckBox6.UseVisualStyleBackColor = False
        DmsCheckBox6.Vmc = 5
        '
        'LabelControl85
        '
        LabelControl85.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl85.Location = New System.Drawing.Point(468, 93)
        LabelControl85.Name = "LabelControl85"
        LabelControl85.Size = New System.Drawing.Size(47, 13)
        LabelControl85.TabIndex = 89
        LabelControl85.Text = "Weekly"
        '
        'DmsXtraTextEdit66
        '
        DmsXtraTextEdit66.Amc = 21
        DmsXtraTextEdit66.DmsDataControl = Nothing
        DmsXtraTextEdit66.IsMandatory = False
        DmsXtraTextEdit66.Location = New System.Drawing.Point(521, 90)
        DmsXtraTextEdit66.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit66.Name = "DmsXtraTextEdit66"
        DmsXtraTextEdit66.Properties.ReadOnly = True
        DmsXtraTextEdit66.QmData = Nothing
        DmsXtraTextEdit66.RecordName = "Recommendation"
        DmsXtraTextEdit66.ShowToolTips = False
        DmsXtraTextEdit66.Size = New System.Drawing.Size(61, 20)
        DmsXtraTextEdit66.Svmc = 0
        DmsXtraTextEdit66.TabIndex = 88
        DmsXtraTextEdit66.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit66.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit66.Type = DorleVo.DmsXtraTextEdit.DataType.Signed_Integer
        DmsXtraTextEdit66.Vmc = 2
        '
        'LabelControl78
        '
        LabelControl78.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl78.Location = New System.Drawing.Point(251, 63)
        LabelControl78.Name = "LabelControl78"
        LabelControl78.Size = New System.Drawing.Size(47, 13)
        LabelControl78.TabIndex = 87
        LabelControl78.Text = "Term"
        '
        'DmsXtraTextEdit59
        '
        DmsXtraTextEdit59.Amc = 20
        DmsXtraTextEdit59.DmsDataControl = Nothing
        DmsXtraTextEdit59.IsMandatory = False
        DmsXtraTextEdit59.Location = New System.Drawing.Point(304, 60)
        DmsXtraTextEdit59.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit59.Name = "DmsXtraTextEdit59"
        DmsXtraTextEdit59.Properties.ReadOnly = True
        DmsXtraTextEdit59.QmData = Nothing
        DmsXtraTextEdit59.RecordName = "Recommendation"
        DmsXtraTextEdit59.ShowToolTips = False
        DmsXtraTextEdit59.Size = New System.Drawing.Size(35, 20)
        DmsXtraTextEdit59.Svmc = 0
        DmsXtraTextEdit59.TabIndex = 86
        DmsXtraTextEdit59.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit59.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit59.Type = DorleVo.DmsXtraTextEdit.DataType.Year
        DmsXtraTextEdit59.Vmc = 1
        '
        'LabelControl79
        '
        LabelControl79.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl79.Location = New System.Drawing.Point(251, 147)
        LabelControl79.Name = "LabelControl79"
        LabelControl79.Size = New System.Drawing.Size(47, 26)
        LabelControl79.TabIndex = 85
        LabelControl79.Text = "Excess Per Mile"
        '
        'DmsXtraTextEdit60
        '
        DmsXtraTextEdit60.Amc = 20
        DmsXtraTextEdit60.DmsDataControl = Nothing
        DmsXtraTextEdit60.IsMandatory = False
        DmsXtraTextEdit60.Location = New System.Drawing.Point(304, 150)
        DmsXtraTextEdit60.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit60.Name = "DmsXtraTextEdit60"
        DmsXtraTextEdit60.Properties.ReadOnly = True
        DmsXtraTextEdit60.QmData = Nothing
        DmsXtraTextEdit60.RecordName = "Recommendation"
        DmsXtraTextEdit60.ShowToolTips = False
        DmsXtraTextEdit60.Size = New System.Drawing.Size(61, 20)
        DmsXtraTextEdit60.Svmc = 0
        DmsXtraTextEdit60.TabIndex = 84
        DmsXtraTextEdit60.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit60.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit60.Type = DorleVo.DmsXtraTextEdit.DataType.Signed_Integer
        DmsXtraTextEdit60.Vmc = 4
        '
        'LabelControl80
        '
        LabelControl80.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl80.Location = New System.Drawing.Point(251, 123)
        LabelControl80.Name = "LabelControl80"
        LabelControl80.Size = New System.Drawing.Size(47, 13)
        LabelControl80.TabIndex = 83
        LabelControl80.Text = "Monthly"
        '
        'DmsXtraTextEdit61
        '
        DmsXtraTextEdit61.Amc = 20
        DmsXtraTextEdit61.DmsDataControl = Nothing
        DmsXtraTextEdit61.IsMandatory = False
        DmsXtraTextEdit61.Location = New System.Drawing.Point(304, 120)
        DmsXtraTextEdit61.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit61.Name = "DmsXtraTextEdit61"
        DmsXtraTextEdit61.Properties.ReadOnly = True
        DmsXtraTextEdit61.QmData = Nothing
        DmsXtraTextEdit61.RecordName = "Recommendation"
        DmsXtraTextEdit61.ShowToolTips = False
        DmsXtraTextEdit61.Size = New System.Drawing.Size(61, 20)
        DmsXtraTextEdit61.Svmc = 0
        DmsXtraTextEdit61.TabIndex = 82
        DmsXtraTextEdit61.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit61.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit61.Type = DorleVo.DmsXtraTextEdit.DataType.Signed_Integer
        DmsXtraTextEdit61.Vmc = 3
        '
        'DmsCheckBox5
        '
        DmsCheckBox5.Amc = 20
        DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox5.DmsDataControl = Nothing
        DmsCheckBox5.enabled = True
        DmsCheckBox5.FlatStyle = Nothing
        DmsCheckBox5.Location = New System.Drawing.Point(242, 30)
        DmsCheckBox5.MenuManager = Me.RibbonControl1
        DmsCheckBox5.Name = "DmsCheckBox5"
        DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        DmsCheckBox5.Properties.Caption = "Contract Hire"
        DmsCheckBox5.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox5.RecordName = "Recommendation"
        DmsCheckBox5.Size = New System.Drawing.Size(123, 19)
        DmsCheckBox5.Svmc = 0
        DmsCheckBox5.TabIndex = 81
        DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        DmsCheckBox5.TextImageRelation = Nothing
        DmsCheckBox5.UseVisualStyleBackColor = False
        DmsCheckBox5.Vmc = 5
        '
        'LabelControl81
        '
        LabelControl81.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl81.Location = New System.Drawing.Point(251, 93)
        LabelControl81.Name = "LabelControl81"
        LabelControl81.Size = New System.Drawing.Size(47, 13)
        LabelControl81.TabIndex = 80
        LabelControl81.Text = "Weekly"
        '
        'DmsXtraTextEdit62
        '
        DmsXtraTextEdit62.Amc = 20
        DmsXtraTextEdit62.DmsDataControl = Nothing
        DmsXtraTextEdit62.IsMandatory = False
        DmsXtraTextEdit62.Location = New System.Drawing.Point(304, 90)
        DmsXtraTextEdit62.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit62.Name = "DmsXtraTextEdit62"
        DmsXtraTextEdit62.Properties.ReadOnly = True
        DmsXtraTextEdit62.QmData = Nothing
        DmsXtraTextEdit62.RecordName = "Recommendation"
        DmsXtraTextEdit62.ShowToolTips = False
        DmsXtraTextEdit62.Size = New System.Drawing.Size(61, 20)
        DmsXtraTextEdit62.Svmc = 0
        DmsXtraTextEdit62.TabIndex = 79
        DmsXtraTextEdit62.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit62.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit62.Type = DorleVo.DmsXtraTextEdit.DataType.Signed_Integer
        DmsXtraTextEdit62.Vmc = 2
        '
        'DmsCheckBox4
        '
        DmsCheckBox4.Amc = 19
        DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox4.DmsDataControl = Nothing
        DmsCheckBox4.enabled = True
        DmsCheckBox4.FlatStyle = Nothing
        DmsCheckBox4.Location = New System.Drawing.Point(17, 30)
        DmsCheckBox4.MenuManager = Me.RibbonControl1
        DmsCheckBox4.Name = "DmsCheckBox4"
        DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        DmsCheckBox4.Properties.Caption = "Finance Lease"
        DmsCheckBox4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox4.RecordName = "Recommendation"
        DmsCheckBox4.Size = New System.Drawing.Size(123, 19)
        DmsCheckBox4.Svmc = 0
        DmsCheckBox4.TabIndex = 72
        DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        DmsCheckBox4.TextImageRelation = Nothing
        DmsCheckBox4.UseVisualStyleBackColor = False
        DmsCheckBox4.Vmc = 5
        '
        'GroupControl4
        '
        GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        GroupControl4.AppearanceCaption.Options.UseFont = True
        GroupControl4.Controls.Add(Me.rdgActualSourceOfFunds)
        GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        GroupControl4.Location = New System.Drawing.Point(5, 0)
        GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        GroupControl4.Name = "GroupControl4"
        GroupControl4.Size = New System.Drawing.Size(350, 182)
        GroupControl4.TabIndex = 4
        GroupControl4.Text = "Actual Source Of Funds"
        '
        'rdgActualSourceOfFunds
        '
        rdgActualSourceOfFunds.Location = New System.Drawing.Point(23, 48)
        rdgActualSourceOfFunds.MenuManager = Me.RibbonControl1
        rdgActualSourceOfFunds.Name = "rdgActualSourceOfFunds"
        rdgActualSourceOfFunds.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "With Us"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Bank"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "Building Society"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "Finance Co"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5, Short), "Savings"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Short), "Overdraft"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(7, Short), "Business Money"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(8, Short), "Other")})
        rdgActualSourceOfFunds.Size = New System.Drawing.Size(306, 108)
        rdgActualSourceOfFunds.TabIndex = 0
        '
        'GroupControl6
        '
        GroupControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        GroupControl6.AppearanceCaption.Options.UseFont = True
        GroupControl6.Controls.Add(DmsXtraDateEdit7)
        GroupControl6.Controls.Add(DmsXtraDateEdit5)
        GroupControl6.Controls.Add(DmsXtraDateEdit6)
        GroupControl6.Controls.Add(LabelControl20)
        GroupControl6.Controls.Add(LabelControl21)
        GroupControl6.Controls.Add(LabelControl22)
        GroupControl6.Controls.Add(DmsXtraTextEdit8)
        GroupControl6.Controls.Add(LabelControl23)
        GroupControl6.Controls.Add(DmsXtraTextEdit9)
        GroupControl6.Controls.Add(LabelControl24)
        GroupControl6.Controls.Add(LabelControl26)
        GroupControl6.Controls.Add(DmsXtraTextEdit11)
        GroupControl6.Controls.Add(LabelControl27)
        GroupControl6.Controls.Add(DmsXtraTextEdit12)
        GroupControl6.Controls.Add(LabelControl28)
        GroupControl6.Controls.Add(DmsXtraTextEdit13)
        GroupControl6.Location = New System.Drawing.Point(9, 385)
        GroupControl6.MinimumSize = New System.Drawing.Size(991, 90)
        GroupControl6.Name = "GroupControl6"
        GroupControl6.Size = New System.Drawing.Size(991, 90)
        GroupControl6.TabIndex = 16
        GroupControl6.Text = "Our Warranty"
        '
        'DmsXtraDateEdit7
        '
        DmsXtraDateEdit7.AllowDrop = True
        DmsXtraDateEdit7.Amc = 10
        DmsXtraDateEdit7.DmsDataControl = Nothing
        DmsXtraDateEdit7.EditValue = Nothing
        DmsXtraDateEdit7.IsMandatory = False
        DmsXtraDateEdit7.Location = New System.Drawing.Point(365, 60)
        DmsXtraDateEdit7.MenuManager = Me.RibbonControl1
        DmsXtraDateEdit7.Name = "DmsXtraDateEdit7"
        DmsXtraDateEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit7.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit7.Properties.ReadOnly = True
        DmsXtraDateEdit7.QmData = Nothing
        DmsXtraDateEdit7.RecordName = "Recommendation"
        DmsXtraDateEdit7.Size = New System.Drawing.Size(86, 20)
        DmsXtraDateEdit7.Svmc = 0
        DmsXtraDateEdit7.TabIndex = 50
        DmsXtraDateEdit7.Vmc = 4
        '
        'DmsXtraDateEdit5
        '
        DmsXtraDateEdit5.AllowDrop = True
        DmsXtraDateEdit5.Amc = 10
        DmsXtraDateEdit5.DmsDataControl = Nothing
        DmsXtraDateEdit5.EditValue = Nothing
        DmsXtraDateEdit5.IsMandatory = False
        DmsXtraDateEdit5.Location = New System.Drawing.Point(880, 60)
        DmsXtraDateEdit5.MenuManager = Me.RibbonControl1
        DmsXtraDateEdit5.Name = "DmsXtraDateEdit5"
        DmsXtraDateEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit5.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit5.Properties.ReadOnly = True
        DmsXtraDateEdit5.QmData = Nothing
        DmsXtraDateEdit5.RecordName = "Recommendation"
        DmsXtraDateEdit5.Size = New System.Drawing.Size(96, 20)
        DmsXtraDateEdit5.Svmc = 0
        DmsXtraDateEdit5.TabIndex = 49
        DmsXtraDateEdit5.Vmc = 8
        '
        'DmsXtraDateEdit6
        '
        DmsXtraDateEdit6.AllowDrop = True
        DmsXtraDateEdit6.Amc = 10
        DmsXtraDateEdit6.DmsDataControl = Nothing
        DmsXtraDateEdit6.EditValue = Nothing
        DmsXtraDateEdit6.IsMandatory = False
        DmsXtraDateEdit6.Location = New System.Drawing.Point(880, 30)
        DmsXtraDateEdit6.MenuManager = Me.RibbonControl1
        DmsXtraDateEdit6.Name = "DmsXtraDateEdit6"
        DmsXtraDateEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit6.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit6.Properties.ReadOnly = True
        DmsXtraDateEdit6.QmData = Nothing
        DmsXtraDateEdit6.RecordName = "Recommendation"
        DmsXtraDateEdit6.Size = New System.Drawing.Size(97, 20)
        DmsXtraDateEdit6.Svmc = 0
        DmsXtraDateEdit6.TabIndex = 48
        DmsXtraDateEdit6.Vmc = 7
        '
        'LabelControl20
        '
        LabelControl20.Location = New System.Drawing.Point(780, 63)
        LabelControl20.Name = "LabelControl20"
        LabelControl20.Size = New System.Drawing.Size(77, 13)
        LabelControl20.TabIndex = 47
        LabelControl20.Text = "Actual End Date"
        '
        'LabelControl21
        '
        LabelControl21.Location = New System.Drawing.Point(780, 33)
        LabelControl21.Name = "LabelControl21"
        LabelControl21.Size = New System.Drawing.Size(70, 13)
        LabelControl21.TabIndex = 45
        LabelControl21.Text = "End Date Miles"
        '
        'LabelControl22
        '
        LabelControl22.Location = New System.Drawing.Point(525, 63)
        LabelControl22.Name = "LabelControl22"
        LabelControl22.Size = New System.Drawing.Size(90, 13)
        LabelControl22.TabIndex = 43
        LabelControl22.Text = "Actual Months Left"
        '
        'DmsXtraTextEdit8
        '
        DmsXtraTextEdit8.Amc = 10
        DmsXtraTextEdit8.DmsDataControl = Nothing
        DmsXtraTextEdit8.IsMandatory = False
        DmsXtraTextEdit8.Location = New System.Drawing.Point(635, 60)
        DmsXtraTextEdit8.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit8.Name = "DmsXtraTextEdit8"
        DmsXtraTextEdit8.Properties.ReadOnly = True
        DmsXtraTextEdit8.QmData = Nothing
        DmsXtraTextEdit8.RecordName = "Recommendation"
        DmsXtraTextEdit8.ShowToolTips = False
        DmsXtraTextEdit8.Size = New System.Drawing.Size(64, 20)
        DmsXtraTextEdit8.Svmc = 0
        DmsXtraTextEdit8.TabIndex = 42
        DmsXtraTextEdit8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit8.Type = DorleVo.DmsXtraTextEdit.DataType.Unsigned_Integer
        DmsXtraTextEdit8.Vmc = 6
        '
        'LabelControl23
        '
        LabelControl23.Location = New System.Drawing.Point(525, 33)
        LabelControl23.Name = "LabelControl23"
        LabelControl23.Size = New System.Drawing.Size(83, 13)
        LabelControl23.TabIndex = 41
        LabelControl23.Text = "Months Left Miles"
        '
        'DmsXtraTextEdit9
        '
        DmsXtraTextEdit9.Amc = 10
        DmsXtraTextEdit9.DmsDataControl = Nothing
        DmsXtraTextEdit9.IsMandatory = False
        DmsXtraTextEdit9.Location = New System.Drawing.Point(635, 30)
        DmsXtraTextEdit9.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit9.Name = "DmsXtraTextEdit9"
        DmsXtraTextEdit9.Properties.ReadOnly = True
        DmsXtraTextEdit9.QmData = Nothing
        DmsXtraTextEdit9.RecordName = "Recommendation"
        DmsXtraTextEdit9.ShowToolTips = False
        DmsXtraTextEdit9.Size = New System.Drawing.Size(64, 20)
        DmsXtraTextEdit9.Svmc = 0
        DmsXtraTextEdit9.TabIndex = 40
        DmsXtraTextEdit9.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit9.Type = DorleVo.DmsXtraTextEdit.DataType.Unsigned_Integer
        DmsXtraTextEdit9.Vmc = 5
        '
        'LabelControl24
        '
        LabelControl24.Location = New System.Drawing.Point(268, 63)
        LabelControl24.Name = "LabelControl24"
        LabelControl24.Size = New System.Drawing.Size(69, 13)
        LabelControl24.TabIndex = 39
        LabelControl24.Text = "End Date Time"
        '
        'LabelControl26
        '
        LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl26.Location = New System.Drawing.Point(265, 33)
        LabelControl26.Name = "LabelControl26"
        LabelControl26.Size = New System.Drawing.Size(82, 13)
        LabelControl26.TabIndex = 35
        LabelControl26.Text = "Months Left Time"
        '
        'DmsXtraTextEdit11
        '
        DmsXtraTextEdit11.Amc = 10
        DmsXtraTextEdit11.DmsDataControl = Nothing
        DmsXtraTextEdit11.IsMandatory = False
        DmsXtraTextEdit11.Location = New System.Drawing.Point(365, 30)
        DmsXtraTextEdit11.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit11.Name = "DmsXtraTextEdit11"
        DmsXtraTextEdit11.Properties.ReadOnly = True
        DmsXtraTextEdit11.QmData = Nothing
        DmsXtraTextEdit11.RecordName = "Recommendation"
        DmsXtraTextEdit11.ShowToolTips = False
        DmsXtraTextEdit11.Size = New System.Drawing.Size(86, 20)
        DmsXtraTextEdit11.Svmc = 0
        DmsXtraTextEdit11.TabIndex = 34
        DmsXtraTextEdit11.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit11.Type = DorleVo.DmsXtraTextEdit.DataType.Unsigned_Integer
        DmsXtraTextEdit11.Vmc = 3
        '
        'LabelControl27
        '
        LabelControl27.Location = New System.Drawing.Point(15, 63)
        LabelControl27.Name = "LabelControl27"
        LabelControl27.Size = New System.Drawing.Size(70, 13)
        LabelControl27.TabIndex = 33
        LabelControl27.Text = "Maximum Miles"
        '
        'DmsXtraTextEdit12
        '
        DmsXtraTextEdit12.Amc = 10
        DmsXtraTextEdit12.DmsDataControl = Nothing
        DmsXtraTextEdit12.IsMandatory = False
        DmsXtraTextEdit12.Location = New System.Drawing.Point(120, 60)
        DmsXtraTextEdit12.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit12.Name = "DmsXtraTextEdit12"
        DmsXtraTextEdit12.Properties.ReadOnly = True
        DmsXtraTextEdit12.QmData = Nothing
        DmsXtraTextEdit12.RecordName = "Recommendation"
        DmsXtraTextEdit12.ShowToolTips = False
        DmsXtraTextEdit12.Size = New System.Drawing.Size(81, 20)
        DmsXtraTextEdit12.Svmc = 0
        DmsXtraTextEdit12.TabIndex = 32
        DmsXtraTextEdit12.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit12.Type = DorleVo.DmsXtraTextEdit.DataType.Unsigned_Integer
        DmsXtraTextEdit12.Vmc = 2
        '
        'LabelControl28
        '
        LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl28.Location = New System.Drawing.Point(16, 33)
        LabelControl28.Name = "LabelControl28"
        LabelControl28.Size = New System.Drawing.Size(94, 13)
        LabelControl28.TabIndex = 31
        LabelControl28.Text = "Duration in Months"
        '
        'DmsXtraTextEdit13
        '
        DmsXtraTextEdit13.Amc = 10
        DmsXtraTextEdit13.DmsDataControl = Nothing
        DmsXtraTextEdit13.IsMandatory = False
        DmsXtraTextEdit13.Location = New System.Drawing.Point(120, 30)
        DmsXtraTextEdit13.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit13.Name = "DmsXtraTextEdit13"
        DmsXtraTextEdit13.Properties.ReadOnly = True
        DmsXtraTextEdit13.QmData = Nothing
        DmsXtraTextEdit13.RecordName = "Recommendation"
        DmsXtraTextEdit13.ShowToolTips = False
        DmsXtraTextEdit13.Size = New System.Drawing.Size(81, 20)
        DmsXtraTextEdit13.Svmc = 0
        DmsXtraTextEdit13.TabIndex = 30
        DmsXtraTextEdit13.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit13.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit13.Type = DorleVo.DmsXtraTextEdit.DataType.Unsigned_Integer
        DmsXtraTextEdit13.Vmc = 1
        '
        'SplitContainerControl4
        '
        SplitContainerControl4.Location = New System.Drawing.Point(9, 1303)
        SplitContainerControl4.Name = "SplitContainerControl4"
        '
        'SplitContainerControl4.Panel1
        '
        SplitContainerControl4.Panel1.Controls.Add(GroupControl11)
        SplitContainerControl4.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        SplitContainerControl4.Panel1.Text = "Panel1"
        '
        'SplitContainerControl4.Panel2
        '
        SplitContainerControl4.Panel2.Controls.Add(GcActualLoanAmount)
        SplitContainerControl4.Panel2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        SplitContainerControl4.Panel2.Text = "Panel2"
        SplitContainerControl4.Size = New System.Drawing.Size(991, 61)
        SplitContainerControl4.SplitterPosition = 493
        SplitContainerControl4.TabIndex = 20
        SplitContainerControl4.Text = "SplitContainerControl4"
        '
        'GroupControl11
        '
        GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        GroupControl11.AppearanceCaption.Options.UseFont = True
        GroupControl11.Controls.Add(LabelControl72)
        GroupControl11.Controls.Add(DmsXtraTextEdit53)
        GroupControl11.Dock = System.Windows.Forms.DockStyle.Fill
        GroupControl11.Location = New System.Drawing.Point(0, 0)
        GroupControl11.LookAndFeel.UseDefaultLookAndFeel = False
        GroupControl11.Name = "GroupControl11"
        GroupControl11.Size = New System.Drawing.Size(488, 61)
        GroupControl11.TabIndex = 10
        GroupControl11.Text = "Recommended Loan Amount"
        '
        'LabelControl72
        '
        LabelControl72.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl72.Location = New System.Drawing.Point(46, 33)
        LabelControl72.Name = "LabelControl72"
        LabelControl72.Size = New System.Drawing.Size(155, 13)
        LabelControl72.TabIndex = 71
        LabelControl72.Text = "Loan Amount"
        '
        'DmsXtraTextEdit53
        '
        DmsXtraTextEdit53.Amc = 17
        DmsXtraTextEdit53.DmsDataControl = Nothing
        DmsXtraTextEdit53.IsMandatory = False
        DmsXtraTextEdit53.Location = New System.Drawing.Point(222, 30)
        DmsXtraTextEdit53.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit53.Name = "DmsXtraTextEdit53"
        DmsXtraTextEdit53.Properties.ReadOnly = True
        DmsXtraTextEdit53.QmData = Nothing
        DmsXtraTextEdit53.RecordName = "Recommendation"
        DmsXtraTextEdit53.ShowToolTips = False
        DmsXtraTextEdit53.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit53.Svmc = 0
        DmsXtraTextEdit53.TabIndex = 70
        DmsXtraTextEdit53.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit53.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit53.Type = DorleVo.DmsXtraTextEdit.DataType.Signed_Integer
        DmsXtraTextEdit53.Vmc = 1
        '
        'GcActualLoanAmount
        '
        GcActualLoanAmount.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        GcActualLoanAmount.AppearanceCaption.Options.UseFont = True
        GcActualLoanAmount.Controls.Add(LabelControl73)
        GcActualLoanAmount.Controls.Add(DmsXtraTextEdit54)
        GcActualLoanAmount.Dock = System.Windows.Forms.DockStyle.Fill
        GcActualLoanAmount.Location = New System.Drawing.Point(5, 0)
        GcActualLoanAmount.LookAndFeel.UseDefaultLookAndFeel = False
        GcActualLoanAmount.Name = "GcActualLoanAmount"
        GcActualLoanAmount.Size = New System.Drawing.Size(488, 61)
        GcActualLoanAmount.TabIndex = 4
        GcActualLoanAmount.Text = "Actual Loan Amount"
        GcActualLoanAmount.Visible = False
        '
        'LabelControl73
        '
        LabelControl73.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl73.Location = New System.Drawing.Point(46, 33)
        LabelControl73.Name = "LabelControl73"
        LabelControl73.Size = New System.Drawing.Size(155, 13)
        LabelControl73.TabIndex = 73
        LabelControl73.Text = "Loan Amount"
        '
        'DmsXtraTextEdit54
        '
        DmsXtraTextEdit54.Amc = 18
        DmsXtraTextEdit54.DmsDataControl = Nothing
        DmsXtraTextEdit54.IsMandatory = False
        DmsXtraTextEdit54.Location = New System.Drawing.Point(222, 30)
        DmsXtraTextEdit54.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit54.Name = "DmsXtraTextEdit54"
        DmsXtraTextEdit54.Properties.ReadOnly = True
        DmsXtraTextEdit54.QmData = Nothing
        DmsXtraTextEdit54.RecordName = "Recommendation"
        DmsXtraTextEdit54.ShowToolTips = False
        DmsXtraTextEdit54.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit54.Svmc = 0
        DmsXtraTextEdit54.TabIndex = 72
        DmsXtraTextEdit54.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        DmsXtraTextEdit54.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit54.Type = DorleVo.DmsXtraTextEdit.DataType.Signed_Integer
        DmsXtraTextEdit54.Vmc = 1
        '
        'Gb3
        '
        Gb3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Gb3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Gb3.AppearanceCaption.Options.UseFont = True
        Gb3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Gb3.Controls.Add(DmsXtraDateEdit4)
        Gb3.Controls.Add(DmsXtraDateEdit3)
        Gb3.Controls.Add(DmsXtraDateEdit2)
        Gb3.Controls.Add(LabelControl19)
        Gb3.Controls.Add(LabelControl18)
        Gb3.Controls.Add(LabelControl17)
        Gb3.Controls.Add(DmsXtraTextEdit7)
        Gb3.Controls.Add(LabelControl16)
        Gb3.Controls.Add(DmsXtraTextEdit6)
        Gb3.Controls.Add(LabelControl15)
        Gb3.Controls.Add(LabelControl14)
        Gb3.Controls.Add(DmsXtraTextEdit5)
        Gb3.Controls.Add(LabelControl13)
        Gb3.Controls.Add(DmsXtraTextEdit4)
        Gb3.Controls.Add(LabelControl12)
        Gb3.Controls.Add(DmsXtraTextEdit3)
        Gb3.Controls.Add(LabelControl11)
        Gb3.Controls.Add(DmsXtraTextEdit2)
        Gb3.Location = New System.Drawing.Point(9, 250)
        Gb3.MinimumSize = New System.Drawing.Size(991, 100)
        Gb3.Name = "Gb3"
        Gb3.Size = New System.Drawing.Size(991, 120)
        Gb3.TabIndex = 15
        Gb3.Text = "Manufacturer Warranty"
        '
        'DmsXtraDateEdit4
        '
        DmsXtraDateEdit4.Amc = 9
        DmsXtraDateEdit4.DmsDataControl = Nothing
        DmsXtraDateEdit4.EditValue = Nothing
        DmsXtraDateEdit4.IsMandatory = False
        DmsXtraDateEdit4.Location = New System.Drawing.Point(880, 60)
        DmsXtraDateEdit4.MenuManager = Me.RibbonControl1
        DmsXtraDateEdit4.Name = "DmsXtraDateEdit4"
        DmsXtraDateEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit4.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit4.Properties.ReadOnly = True
        DmsXtraDateEdit4.QmData = Nothing
        DmsXtraDateEdit4.RecordName = "Recommendation"
        DmsXtraDateEdit4.Size = New System.Drawing.Size(96, 20)
        DmsXtraDateEdit4.Svmc = 0
        DmsXtraDateEdit4.TabIndex = 32
        DmsXtraDateEdit4.Vmc = 9
        '
        'DmsXtraDateEdit3
        '
        DmsXtraDateEdit3.Amc = 9
        DmsXtraDateEdit3.DmsDataControl = Nothing
        DmsXtraDateEdit3.EditValue = Nothing
        DmsXtraDateEdit3.IsMandatory = False
        DmsXtraDateEdit3.Location = New System.Drawing.Point(880, 30)
    End Sub

End Class
