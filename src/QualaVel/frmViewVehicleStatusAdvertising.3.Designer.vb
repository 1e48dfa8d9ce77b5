Partial Class frmViewVehicleStatusAdvertising
  Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        LabelControl17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl17.Location = New System.Drawing.Point(112, 172)
        LabelControl17.Name = "LabelControl17"
        LabelControl17.Size = New System.Drawing.Size(79, 13)
        LabelControl17.TabIndex = 27
        LabelControl17.Text = "Number of seats"
        '
        'DmsXtraTextEdit11
        '
        Me.DmsXtraTextEdit11.Amc = CType(213, Short)
        Me.DmsXtraTextEdit11.DmsDataControl = Nothing
        Me.DmsXtraTextEdit11.IsMandatory = False
        Me.DmsXtraTextEdit11.Location = New System.Drawing.Point(7, 192)
        Me.DmsXtraTextEdit11.Name = "DmsXtraTextEdit11"
        Me.DmsXtraTextEdit11.QmData = Nothing
        Me.DmsXtraTextEdit11.RecordName = "vehicle"
        Me.DmsXtraTextEdit11.Size = New System.Drawing.Size(70, 20)
        Me.DmsXtraTextEdit11.Svmc = 0
        Me.DmsXtraTextEdit11.TabIndex = 26
        Me.DmsXtraTextEdit11.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit11.Vmc = 0
        '
        'LabelControl16
        '
        LabelControl16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl16.Location = New System.Drawing.Point(7, 172)
        LabelControl16.Name = "LabelControl16"
        LabelControl16.Size = New System.Drawing.Size(28, 13)
        LabelControl16.TabIndex = 25
        LabelControl16.Text = "Doors"
        '
        'DmsXtraTextEdit10
        '
        Me.DmsXtraTextEdit10.Amc = CType(232, Short)
        Me.DmsXtraTextEdit10.DmsDataControl = Nothing
        Me.DmsXtraTextEdit10.IsMandatory = False
        Me.DmsXtraTextEdit10.Location = New System.Drawing.Point(219, 146)
        Me.DmsXtraTextEdit10.Name = "DmsXtraTextEdit10"
        Me.DmsXtraTextEdit10.QmData = Nothing
        Me.DmsXtraTextEdit10.RecordName = "Vehicle"
        Me.DmsXtraTextEdit10.Size = New System.Drawing.Size(70, 20)
        Me.DmsXtraTextEdit10.Svmc = 0
        Me.DmsXtraTextEdit10.TabIndex = 24
        Me.DmsXtraTextEdit10.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit10.Vmc = 9
        '
        'LabelControl15
        '
        LabelControl15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl15.Location = New System.Drawing.Point(219, 126)
        LabelControl15.Name = "LabelControl15"
        LabelControl15.Size = New System.Drawing.Size(49, 13)
        LabelControl15.TabIndex = 23
        LabelControl15.Text = "Body type"
        '
        'DmsXtraTextEdit9
        '
        Me.DmsXtraTextEdit9.Amc = CType(232, Short)
        Me.DmsXtraTextEdit9.DmsDataControl = Nothing
        Me.DmsXtraTextEdit9.IsMandatory = False
        Me.DmsXtraTextEdit9.Location = New System.Drawing.Point(112, 146)
        Me.DmsXtraTextEdit9.Name = "DmsXtraTextEdit9"
        Me.DmsXtraTextEdit9.QmData = Nothing
        Me.DmsXtraTextEdit9.RecordName = "Vehicle"
        Me.DmsXtraTextEdit9.Size = New System.Drawing.Size(70, 20)
        Me.DmsXtraTextEdit9.Svmc = 0
        Me.DmsXtraTextEdit9.TabIndex = 22
        Me.DmsXtraTextEdit9.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit9.Vmc = 8
        '
        'LabelControl14
        '
        LabelControl14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl14.Location = New System.Drawing.Point(112, 126)
        LabelControl14.Name = "LabelControl14"
        LabelControl14.Size = New System.Drawing.Size(45, 13)
        LabelControl14.TabIndex = 21
        LabelControl14.Text = "Fuel type"
        '
        'DmsXtraTextEdit8
        '
        Me.DmsXtraTextEdit8.Amc = CType(232, Short)
        Me.DmsXtraTextEdit8.DmsDataControl = Nothing
        Me.DmsXtraTextEdit8.IsMandatory = False
        Me.DmsXtraTextEdit8.Location = New System.Drawing.Point(219, 90)
        Me.DmsXtraTextEdit8.Name = "DmsXtraTextEdit8"
        Me.DmsXtraTextEdit8.QmData = Nothing
        Me.DmsXtraTextEdit8.RecordName = "Vehicle"
        Me.DmsXtraTextEdit8.Size = New System.Drawing.Size(70, 20)
        Me.DmsXtraTextEdit8.Svmc = 0
        Me.DmsXtraTextEdit8.TabIndex = 20
        Me.DmsXtraTextEdit8.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit8.Vmc = 6
        '
        'LabelControl13
        '
        LabelControl13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl13.Location = New System.Drawing.Point(219, 70)
        LabelControl13.Name = "LabelControl13"
        LabelControl13.Size = New System.Drawing.Size(61, 13)
        LabelControl13.TabIndex = 19
        LabelControl13.Text = "Transmission"
        '
        'DmsXtraTextEdit7
        '
        Me.DmsXtraTextEdit7.Amc = CType(232, Short)
        Me.DmsXtraTextEdit7.DmsDataControl = Nothing
        Me.DmsXtraTextEdit7.IsMandatory = False
        Me.DmsXtraTextEdit7.Location = New System.Drawing.Point(311, 38)
        Me.DmsXtraTextEdit7.Name = "DmsXtraTextEdit7"
        Me.DmsXtraTextEdit7.QmData = Nothing
        Me.DmsXtraTextEdit7.RecordName = "Vehicle"
        Me.DmsXtraTextEdit7.Size = New System.Drawing.Size(70, 20)
        Me.DmsXtraTextEdit7.Svmc = 0
        Me.DmsXtraTextEdit7.TabIndex = 17
        Me.DmsXtraTextEdit7.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit7.Vmc = 4
        '
        'LabelControl12
        '
        LabelControl12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl12.Location = New System.Drawing.Point(311, 18)
        LabelControl12.Name = "LabelControl12"
        LabelControl12.Size = New System.Drawing.Size(53, 13)
        LabelControl12.TabIndex = 16
        LabelControl12.Text = "Engine size"
        '
        'DmsXtraTextEdit6
        '
        Me.DmsXtraTextEdit6.Amc = CType(232, Short)
        Me.DmsXtraTextEdit6.DmsDataControl = Nothing
        Me.DmsXtraTextEdit6.IsMandatory = False
        Me.DmsXtraTextEdit6.Location = New System.Drawing.Point(7, 90)
        Me.DmsXtraTextEdit6.Name = "DmsXtraTextEdit6"
        Me.DmsXtraTextEdit6.QmData = Nothing
        Me.DmsXtraTextEdit6.RecordName = "Vehicle"
        Me.DmsXtraTextEdit6.Size = New System.Drawing.Size(70, 20)
        Me.DmsXtraTextEdit6.Svmc = 0
        Me.DmsXtraTextEdit6.TabIndex = 15
        Me.DmsXtraTextEdit6.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit6.Vmc = 5
        '
        'LabelControl11
        '
        LabelControl11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl11.Location = New System.Drawing.Point(7, 70)
        LabelControl11.Name = "LabelControl11"
        LabelControl11.Size = New System.Drawing.Size(97, 13)
        LabelControl11.TabIndex = 14
        LabelControl11.Text = "Manufacturer colour"
        '
        'LabelControl10
        '
        LabelControl10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl10.Location = New System.Drawing.Point(7, 127)
        LabelControl10.Name = "LabelControl10"
        LabelControl10.Size = New System.Drawing.Size(66, 13)
        LabelControl10.TabIndex = 12
        LabelControl10.Text = "Exterior finish"
        '
        'LabelControl9
        '
        LabelControl9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl9.Location = New System.Drawing.Point(113, 70)
        LabelControl9.Name = "LabelControl9"
        LabelControl9.Size = New System.Drawing.Size(31, 13)
        LabelControl9.TabIndex = 10
        LabelControl9.Text = "Colour"
        '
        'LabelControl22
        '
        LabelControl22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl22.Location = New System.Drawing.Point(220, 171)
        LabelControl22.Name = "LabelControl22"
        LabelControl22.Size = New System.Drawing.Size(45, 13)
        LabelControl22.TabIndex = 8
        LabelControl22.Text = "Tax band"
        '
        'DmsXtraTextEdit5
        '
        Me.DmsXtraTextEdit5.Amc = CType(232, Short)
        Me.DmsXtraTextEdit5.DmsDataControl = Nothing
        Me.DmsXtraTextEdit5.IsMandatory = False
        Me.DmsXtraTextEdit5.Location = New System.Drawing.Point(219, 37)
        Me.DmsXtraTextEdit5.Name = "DmsXtraTextEdit5"
        Me.DmsXtraTextEdit5.QmData = Nothing
        Me.DmsXtraTextEdit5.RecordName = "Vehicle"
        Me.DmsXtraTextEdit5.Size = New System.Drawing.Size(70, 20)
        Me.DmsXtraTextEdit5.Svmc = 0
        Me.DmsXtraTextEdit5.TabIndex = 6
        Me.DmsXtraTextEdit5.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit5.Vmc = 3
        '
        'LabelControl23
        '
        LabelControl23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl23.Location = New System.Drawing.Point(219, 18)
        LabelControl23.Name = "LabelControl23"
        LabelControl23.Size = New System.Drawing.Size(67, 13)
        LabelControl23.TabIndex = 5
        LabelControl23.Text = "Co2 emissions"
        '
        'DmsXtraTextEdit4
        '
        Me.DmsXtraTextEdit4.Amc = CType(232, Short)
        Me.DmsXtraTextEdit4.DmsDataControl = Nothing
        Me.DmsXtraTextEdit4.IsMandatory = False
        Me.DmsXtraTextEdit4.Location = New System.Drawing.Point(113, 37)
        Me.DmsXtraTextEdit4.Name = "DmsXtraTextEdit4"
        Me.DmsXtraTextEdit4.QmData = Nothing
        Me.DmsXtraTextEdit4.RecordName = "Vehicle"
        Me.DmsXtraTextEdit4.Size = New System.Drawing.Size(70, 20)
        Me.DmsXtraTextEdit4.Svmc = 0
        Me.DmsXtraTextEdit4.TabIndex = 4
        Me.DmsXtraTextEdit4.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit4.Vmc = 2
        '
        'LabelControl24
        '
        LabelControl24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl24.Location = New System.Drawing.Point(113, 18)
        LabelControl24.Name = "LabelControl24"
        LabelControl24.Size = New System.Drawing.Size(99, 13)
        LabelControl24.TabIndex = 3
        LabelControl24.Text = "Year of manufacture"
        '
        'DmsXtraTextEdit1
        '
        Me.DmsXtraTextEdit1.Amc = CType(232, Short)
        Me.DmsXtraTextEdit1.DmsDataControl = Nothing
        Me.DmsXtraTextEdit1.IsMandatory = False
        Me.DmsXtraTextEdit1.Location = New System.Drawing.Point(7, 37)
        Me.DmsXtraTextEdit1.Name = "DmsXtraTextEdit1"
        Me.DmsXtraTextEdit1.QmData = Nothing
        Me.DmsXtraTextEdit1.RecordName = "Vehicle"
        Me.DmsXtraTextEdit1.Size = New System.Drawing.Size(70, 20)
        Me.DmsXtraTextEdit1.Svmc = 0
        Me.DmsXtraTextEdit1.TabIndex = 2
        Me.DmsXtraTextEdit1.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit1.Vmc = 1
        '
        'LabelControl25
        '
        LabelControl25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        LabelControl25.Location = New System.Drawing.Point(7, 19)
        LabelControl25.Name = "LabelControl25"
        LabelControl25.Size = New System.Drawing.Size(24, 13)
        LabelControl25.TabIndex = 1
        LabelControl25.Text = "Plate"
        '
        'DmsLabel5
        '
        DmsLabel5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLabel5.Appearance.Options.UseFont = True
        DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        DmsLabel5.ImageAlign = Nothing
        DmsLabel5.Location = New System.Drawing.Point(15, 800)
        DmsLabel5.Name = "DmsLabel5"
        DmsLabel5.Size = New System.Drawing.Size(85, 19)
        DmsLabel5.TabIndex = 18
        DmsLabel5.Text = "50000 Miles"
        DmsLabel5.TextAlign = Nothing
        '
        'GroupControl5
        '
        GroupControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl5.Appearance.BackColor = System.Drawing.Color.AliceBlue
        GroupControl5.Appearance.Options.UseBackColor = True
        GroupControl5.AutoSize = True
        GroupControl5.Controls.Add(DmsCheckBoxModified8)
        GroupControl5.Controls.Add(DmsCheckBox17)
        GroupControl5.Controls.Add(DmsCheckBoxModified3)
        GroupControl5.Controls.Add(DmsCheckBoxModified2)
        GroupControl5.Controls.Add(DmsCheckBoxModified1)
        GroupControl5.Location = New System.Drawing.Point(1129, 701)
        GroupControl5.Name = "GroupControl5"
        GroupControl5.Padding = New System.Windows.Forms.Padding(2)
        GroupControl5.Size = New System.Drawing.Size(228, 152)
        GroupControl5.TabIndex = 21
        GroupControl5.Text = "Advert Location"
        '
        'DmsCheckBoxModified8
        '
        Me.DmsCheckBoxModified8.Amc = CType(242, Short)
        DmsCheckBoxModified8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsCheckBoxModified8.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBoxModified8.DmsDataControl = Nothing
        Me.DmsCheckBoxModified8.enabled = False
        Me.DmsCheckBoxModified8.FlatStyle = Nothing
        DmsCheckBoxModified8.Location = New System.Drawing.Point(6, 114)
        DmsCheckBoxModified8.Name = "DmsCheckBoxModified8"
        DmsCheckBoxModified8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBoxModified8.Properties.Appearance.Options.UseFont = True
        DmsCheckBoxModified8.Properties.Caption = "Trade Advert"
        DmsCheckBoxModified8.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBoxModified8.RecordName = "Vehicle"
        DmsCheckBoxModified8.Size = New System.Drawing.Size(216, 19)
        Me.DmsCheckBoxModified8.Svmc = CType(0, Short)
        DmsCheckBoxModified8.TabIndex = 133
        Me.DmsCheckBoxModified8.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBoxModified8.TextImageRelation = Nothing
        Me.DmsCheckBoxModified8.UseVisualStyleBackColor = False
        DmsCheckBoxModified8.Visible = False
        Me.DmsCheckBoxModified8.Vmc = CType(3, Short)
        '
        'DmsCheckBox17
        '
        Me.DmsCheckBox17.Amc = CType(46, Short)
        Me.DmsCheckBox17.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox17.DmsDataControl = Nothing
        Me.DmsCheckBox17.enabled = True
        Me.DmsCheckBox17.FlatStyle = "Flat"
        DmsCheckBox17.Location = New System.Drawing.Point(5, 48)
        DmsCheckBox17.Name = "DmsCheckBox17"
        DmsCheckBox17.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBox17.Properties.Appearance.Options.UseFont = True
        DmsCheckBox17.Properties.Caption = "Advertise on own Web Site ?"
        DmsCheckBox17.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox17.RecordName = "Vehicle"
        DmsCheckBox17.Size = New System.Drawing.Size(217, 19)
        Me.DmsCheckBox17.Svmc = CType(0, Short)
        DmsCheckBox17.TabIndex = 132
        Me.DmsCheckBox17.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox17.TextImageRelation = Nothing
        Me.DmsCheckBox17.UseVisualStyleBackColor = False
        Me.DmsCheckBox17.Vmc = CType(1, Short)
        '
        'DmsCheckBoxModified3
        '
        Me.DmsCheckBoxModified3.Amc = CType(231, Short)
        DmsCheckBoxModified3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsCheckBoxModified3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBoxModified3.DmsDataControl = Nothing
        Me.DmsCheckBoxModified3.enabled = False
        Me.DmsCheckBoxModified3.FlatStyle = Nothing
        DmsCheckBoxModified3.Location = New System.Drawing.Point(5, 92)
        DmsCheckBoxModified3.Name = "DmsCheckBoxModified3"
        DmsCheckBoxModified3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBoxModified3.Properties.Appearance.Options.UseFont = True
        DmsCheckBoxModified3.Properties.Caption = "UVL Locator Advert (eg franchise site)"
        DmsCheckBoxModified3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBoxModified3.RecordName = "Vehicle"
        DmsCheckBoxModified3.Size = New System.Drawing.Size(216, 19)
        Me.DmsCheckBoxModified3.Svmc = CType(2, Short)
        DmsCheckBoxModified3.TabIndex = 71
        Me.DmsCheckBoxModified3.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBoxModified3.TextImageRelation = Nothing
        Me.DmsCheckBoxModified3.UseVisualStyleBackColor = False
        Me.DmsCheckBoxModified3.Vmc = CType(41, Short)
        '
        'DmsCheckBoxModified2
        '
        Me.DmsCheckBoxModified2.Amc = CType(231, Short)
        DmsCheckBoxModified2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsCheckBoxModified2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBoxModified2.DmsDataControl = Nothing
        Me.DmsCheckBoxModified2.enabled = False
        Me.DmsCheckBoxModified2.FlatStyle = Nothing
        DmsCheckBoxModified2.Location = New System.Drawing.Point(5, 69)
        DmsCheckBoxModified2.Name = "DmsCheckBoxModified2"
        DmsCheckBoxModified2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBoxModified2.Properties.Appearance.Options.UseFont = True
        DmsCheckBoxModified2.Properties.Caption = "Own website (Through AutoTrader) "
        DmsCheckBoxModified2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBoxModified2.RecordName = "vehicle"
        DmsCheckBoxModified2.Size = New System.Drawing.Size(216, 19)
        Me.DmsCheckBoxModified2.Svmc = CType(1, Short)
        DmsCheckBoxModified2.TabIndex = 69
        Me.DmsCheckBoxModified2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBoxModified2.TextImageRelation = Nothing
        Me.DmsCheckBoxModified2.UseVisualStyleBackColor = False
        Me.DmsCheckBoxModified2.Vmc = CType(41, Short)
        '
        'DmsCheckBoxModified1
        '
        Me.DmsCheckBoxModified1.Amc = CType(231, Short)
        DmsCheckBoxModified1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsCheckBoxModified1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBoxModified1.DmsDataControl = Nothing
        Me.DmsCheckBoxModified1.enabled = False
        Me.DmsCheckBoxModified1.FlatStyle = Nothing
        DmsCheckBoxModified1.Location = New System.Drawing.Point(5, 26)
        DmsCheckBoxModified1.Name = "DmsCheckBoxModified1"
        DmsCheckBoxModified1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBoxModified1.Properties.Appearance.Options.UseFont = True
        DmsCheckBoxModified1.Properties.Caption = "AutoTrader"
        DmsCheckBoxModified1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBoxModified1.RecordName = "Vehicle"
        DmsCheckBoxModified1.Size = New System.Drawing.Size(216, 19)
        Me.DmsCheckBoxModified1.Svmc = CType(0, Short)
        DmsCheckBoxModified1.TabIndex = 68
        Me.DmsCheckBoxModified1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBoxModified1.TextImageRelation = Nothing
        Me.DmsCheckBoxModified1.UseVisualStyleBackColor = False
        Me.DmsCheckBoxModified1.Vmc = CType(40, Short)
        '
        'XtraTabControl1
        '
        XtraTabControl1.Location = New System.Drawing.Point(5, 26)
        XtraTabControl1.Name = "XtraTabControl1"
        XtraTabControl1.SelectedTabPage = XtraTabPage2
        XtraTabControl1.Size = New System.Drawing.Size(492, 294)
        XtraTabControl1.TabIndex = 126
        XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {tabImages2, XtraTabPage1, XtraTabPage7, XtraTabPage3, XtraTabPage4, XtraTabPage2, XtraTabPage5, XtraTabPage6, XtraTabPage8, tbModix})
        '
        'XtraTabPage2
        '
        XtraTabPage2.Controls.Add(luTyreCondition)
        XtraTabPage2.Controls.Add(luOvrExterior)
        XtraTabPage2.Controls.Add(luOvrInterior)
        XtraTabPage2.Controls.Add(cbMOTInsurance)
        XtraTabPage2.Controls.Add(cbMOTInc)
        XtraTabPage2.Controls.Add(txtMOTExpiryDate)
        XtraTabPage2.Controls.Add(txtLastServDate)
        XtraTabPage2.Controls.Add(LabelControl6)
        XtraTabPage2.Controls.Add(DmsLookup9)
        XtraTabPage2.Controls.Add(DmsCheckBoxModified5)
        XtraTabPage2.Controls.Add(LabelControl39)
        XtraTabPage2.Controls.Add(LabelControl38)
        XtraTabPage2.Controls.Add(LabelControl29)
        XtraTabPage2.Controls.Add(DmsXtraTextEdit15)
        XtraTabPage2.Controls.Add(LabelControl31)
        XtraTabPage2.Controls.Add(LabelControl34)
        XtraTabPage2.Controls.Add(DmsXtraTextEdit17)
        XtraTabPage2.Controls.Add(LabelControl35)
        XtraTabPage2.Controls.Add(LabelControl36)
        XtraTabPage2.Name = "XtraTabPage2"
        XtraTabPage2.Size = New System.Drawing.Size(486, 266)
        XtraTabPage2.Text = "Vehicle History"
        '
        'luTyreCondition
        '
        luTyreCondition.AllowCreate = False
        luTyreCondition.Amc = CType(232, Short)
        luTyreCondition.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        luTyreCondition.Appearance.Options.UseFont = True
        luTyreCondition.CacheResults = True
        luTyreCondition.DefaultValue = Nothing
        luTyreCondition.Description = Nothing
        luTyreCondition.DmsDataControl = Nothing
        luTyreCondition.DmsRecordName = "Vehicle"
        luTyreCondition.IsCompany = False
        luTyreCondition.Location = New System.Drawing.Point(341, 168)
        luTyreCondition.LookupAmc = "1"
        luTyreCondition.LookupData = ""
        luTyreCondition.LookupFileName = "DMS.TEXT"
        luTyreCondition.LookupItemName = "AUTOTRADER.CONDITIONS"
        luTyreCondition.Name = "luTyreCondition"
        luTyreCondition.Size = New System.Drawing.Size(102, 24)
        luTyreCondition.Svmc = CType(0, Short)
        luTyreCondition.TabIndex = 99
        luTyreCondition.Value = Nothing
        luTyreCondition.Vmc = CType(12, Short)
        '
        'luOvrExterior
        '
        luOvrExterior.AllowCreate = False
        luOvrExterior.Amc = CType(232, Short)
        luOvrExterior.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        luOvrExterior.Appearance.Options.UseFont = True
        luOvrExterior.CacheResults = True
        luOvrExterior.DefaultValue = Nothing
        luOvrExterior.Description = Nothing
        luOvrExterior.DmsDataControl = Nothing
        luOvrExterior.DmsRecordName = "Vehicle"
        luOvrExterior.IsCompany = False
        luOvrExterior.Location = New System.Drawing.Point(179, 168)
        luOvrExterior.LookupAmc = "1"
        luOvrExterior.LookupData = ""
        luOvrExterior.LookupFileName = "DMS.TEXT"
        luOvrExterior.LookupItemName = "AUTOTRADER.CONDITIONS"
        luOvrExterior.Name = "luOvrExterior"
        luOvrExterior.Size = New System.Drawing.Size(100, 24)
        luOvrExterior.Svmc = CType(0, Short)
        luOvrExterior.TabIndex = 98
        luOvrExterior.Value = Nothing
        luOvrExterior.Vmc = CType(11, Short)
        '
        'luOvrInterior
        '
        luOvrInterior.AllowCreate = False
        luOvrInterior.Amc = CType(232, Short)
        luOvrInterior.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        luOvrInterior.Appearance.Options.UseFont = True
        luOvrInterior.CacheResults = True
        luOvrInterior.DefaultValue = Nothing
        luOvrInterior.Description = Nothing
        luOvrInterior.DmsDataControl = Nothing
        luOvrInterior.DmsRecordName = "Vehicle"
        luOvrInterior.IsCompany = False
        luOvrInterior.Location = New System.Drawing.Point(5, 168)
        luOvrInterior.LookupAmc = "1"
        luOvrInterior.LookupData = ""
        luOvrInterior.LookupFileName = "DMS.TEXT"
        luOvrInterior.LookupItemName = "AUTOTRADER.CONDITIONS"
        luOvrInterior.Name = "luOvrInterior"
        luOvrInterior.Size = New System.Drawing.Size(102, 24)
        luOvrInterior.Svmc = CType(0, Short)
        luOvrInterior.TabIndex = 97
        luOvrInterior.Value = Nothing
        luOvrInterior.Vmc = CType(10, Short)
        '
        'cbMOTInsurance
        '
        cbMOTInsurance.Amc = CType(231, Short)
        cbMOTInsurance.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        cbMOTInsurance.DmsDataControl = Nothing
        cbMOTInsurance.enabled = True
        cbMOTInsurance.FlatStyle = Nothing
        cbMOTInsurance.Location = New System.Drawing.Point(341, 71)
        cbMOTInsurance.Name = "cbMOTInsurance"
        cbMOTInsurance.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbMOTInsurance.Properties.Appearance.Options.UseFont = True
        cbMOTInsurance.Properties.Caption = "MOT Insurance?"
        cbMOTInsurance.RecordName = "Vehicle"
        cbMOTInsurance.Size = New System.Drawing.Size(115, 19)
        cbMOTInsurance.Svmc = CType(0, Short)
        cbMOTInsurance.TabIndex = 96
        cbMOTInsurance.TextAlign = DevExpress.Utils.HorzAlignment.Default
        cbMOTInsurance.TextImageRelation = Nothing
        cbMOTInsurance.UseVisualStyleBackColor = False
        cbMOTInsurance.Vmc = CType(17, Short)
        '
        'cbMOTInc
        '
        cbMOTInc.Amc = CType(231, Short)
        cbMOTInc.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        cbMOTInc.DmsDataControl = Nothing
        cbMOTInc.enabled = True
        cbMOTInc.FlatStyle = Nothing
        cbMOTInc.Location = New System.Drawing.Point(179, 71)
        cbMOTInc.Name = "cbMOTInc"
        cbMOTInc.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbMOTInc.Properties.Appearance.Options.UseFont = True
        cbMOTInc.Properties.Caption = "12 Month MOT Included?"
        cbMOTInc.RecordName = "Vehicle"
        cbMOTInc.Size = New System.Drawing.Size(145, 19)
        cbMOTInc.Svmc = CType(0, Short)
        cbMOTInc.TabIndex = 95
        cbMOTInc.TextAlign = DevExpress.Utils.HorzAlignment.Default
        cbMOTInc.TextImageRelation = Nothing
        cbMOTInc.UseVisualStyleBackColor = False
        cbMOTInc.Vmc = CType(16, Short)
        '
        'txtMOTExpiryDate
        '
        txtMOTExpiryDate.AIPrompt = ""
        txtMOTExpiryDate.Amc = CType(142, Short)
        txtMOTExpiryDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtMOTExpiryDate.DmsDataControl = Nothing
        txtMOTExpiryDate.HintText = ""
        txtMOTExpiryDate.IsModified = False
        txtMOTExpiryDate.IsSage = False
        txtMOTExpiryDate.Location = New System.Drawing.Point(9, 26)
        txtMOTExpiryDate.MultiLine = False
        txtMOTExpiryDate.MultiLineSeperator = "ü"
        txtMOTExpiryDate.Name = "txtMOTExpiryDate"
        txtMOTExpiryDate.Password = False
        txtMOTExpiryDate.ReadOnly = False
        txtMOTExpiryDate.RecordName = "Vehicle"
        txtMOTExpiryDate.SelectionStart = 0
        txtMOTExpiryDate.Size = New System.Drawing.Size(99, 26)
        txtMOTExpiryDate.Svmc = CType(0, Short)
        txtMOTExpiryDate.TabIndex = 94
        txtMOTExpiryDate.Type = DorleVo.DmsTextBox.DataType.CustomIndicatesDateFormat
        txtMOTExpiryDate.Vmc = CType(2, Short)
        txtMOTExpiryDate.WordWrap = False
        '
        'txtLastServDate
        '
        txtLastServDate.AIPrompt = ""
        txtLastServDate.Amc = CType(207, Short)
        txtLastServDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        txtLastServDate.DmsDataControl = Nothing
        txtLastServDate.HintText = ""
        txtLastServDate.IsModified = False
        txtLastServDate.IsSage = False
        txtLastServDate.Location = New System.Drawing.Point(179, 26)
        txtLastServDate.MultiLine = False
        txtLastServDate.MultiLineSeperator = "ü"
        txtLastServDate.Name = "txtLastServDate"
        txtLastServDate.Password = False
        txtLastServDate.ReadOnly = False
        txtLastServDate.RecordName = "Vehicle"
        txtLastServDate.SelectionStart = 0
        txtLastServDate.Size = New System.Drawing.Size(100, 26)
        txtLastServDate.Svmc = CType(0, Short)
        txtLastServDate.TabIndex = 93
        txtLastServDate.Type = DorleVo.DmsTextBox.DataType.CustomIndicatesDateFormat
        txtLastServDate.Vmc = CType(3, Short)
        txtLastServDate.WordWrap = False
        '
        'LabelControl6
        '
        LabelControl6.Location = New System.Drawing.Point(6, 198)
        LabelControl6.Name = "LabelControl6"
        LabelControl6.Size = New System.Drawing.Size(82, 13)
        LabelControl6.TabIndex = 92
        LabelControl6.Text = "Overall Condition"
        '
        'DmsLookup9
        '
        DmsLookup9.AllowCreate = False
        DmsLookup9.Amc = CType(232, Short)
        DmsLookup9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsLookup9.Appearance.Options.UseFont = True
        DmsLookup9.CacheResults = True
        DmsLookup9.DefaultValue = Nothing
        DmsLookup9.Description = Nothing
        DmsLookup9.DmsDataControl = Nothing
        DmsLookup9.DmsRecordName = "vehicle"
        DmsLookup9.IsCompany = False
        DmsLookup9.Location = New System.Drawing.Point(6, 217)
        DmsLookup9.LookupAmc = "1"
        DmsLookup9.LookupData = ""
        DmsLookup9.LookupFileName = "DMS.TEXT"
        DmsLookup9.LookupItemName = "AUTOTRADER.CONDITIONS"
        DmsLookup9.Name = "DmsLookup9"
        DmsLookup9.Size = New System.Drawing.Size(170, 24)
        DmsLookup9.Svmc = CType(0, Short)
        DmsLookup9.TabIndex = 91
        DmsLookup9.Value = Nothing
        DmsLookup9.Vmc = CType(13, Short)
        '
        'DmsCheckBoxModified5
        '
        Me.DmsCheckBoxModified5.Amc = CType(231, Short)
        Me.DmsCheckBoxModified5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBoxModified5.DmsDataControl = Nothing
        Me.DmsCheckBoxModified5.enabled = True
        Me.DmsCheckBoxModified5.FlatStyle = Nothing
        DmsCheckBoxModified5.Location = New System.Drawing.Point(6, 109)
        DmsCheckBoxModified5.Name = "DmsCheckBoxModified5"
        DmsCheckBoxModified5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBoxModified5.Properties.Appearance.Options.UseFont = True
        DmsCheckBoxModified5.Properties.Caption = "Warranty Included?"
        Me.DmsCheckBoxModified5.RecordName = "Vehicle"
        DmsCheckBoxModified5.Size = New System.Drawing.Size(117, 19)
        Me.DmsCheckBoxModified5.Svmc = CType(0, Short)
        DmsCheckBoxModified5.TabIndex = 90
        Me.DmsCheckBoxModified5.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBoxModified5.TextImageRelation = Nothing
        Me.DmsCheckBoxModified5.UseVisualStyleBackColor = False
        Me.DmsCheckBoxModified5.Vmc = CType(18, Short)
        '
        'LabelControl39
        '
        LabelControl39.Location = New System.Drawing.Point(341, 140)
        LabelControl39.Name = "LabelControl39"
        LabelControl39.Size = New System.Drawing.Size(68, 13)
        LabelControl39.TabIndex = 82
        LabelControl39.Text = "Tyre condition"
        '
        'LabelControl38
        '
        LabelControl38.Location = New System.Drawing.Point(179, 140)
        LabelControl38.Name = "LabelControl38"
        LabelControl38.Size = New System.Drawing.Size(121, 13)
        LabelControl38.TabIndex = 81
        LabelControl38.Text = "Overall exterior condition"
        '
        'LabelControl29
        '
        LabelControl29.Location = New System.Drawing.Point(5, 140)
        LabelControl29.Name = "LabelControl29"
        LabelControl29.Size = New System.Drawing.Size(117, 13)
        LabelControl29.TabIndex = 80
        LabelControl29.Text = "Overall interior condition"
        '
        'DmsXtraTextEdit15
        '
        Me.DmsXtraTextEdit15.Amc = CType(231, Short)
        Me.DmsXtraTextEdit15.DmsDataControl = Nothing
        Me.DmsXtraTextEdit15.IsMandatory = False
        Me.DmsXtraTextEdit15.Location = New System.Drawing.Point(129, 109)
        Me.DmsXtraTextEdit15.Name = "DmsXtraTextEdit15"
        Me.DmsXtraTextEdit15.QmData = Nothing
        Me.DmsXtraTextEdit15.RecordName = "Vehicle"
        Me.DmsXtraTextEdit15.Size = New System.Drawing.Size(46, 20)
        Me.DmsXtraTextEdit15.Svmc = 0
        Me.DmsXtraTextEdit15.TabIndex = 77
        Me.DmsXtraTextEdit15.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit15.Vmc = CType(19, Short)
        '
        'LabelControl31
        '
        LabelControl31.Location = New System.Drawing.Point(179, 117)
        LabelControl31.Name = "LabelControl31"
        LabelControl31.Size = New System.Drawing.Size(35, 13)
        LabelControl31.TabIndex = 76
        LabelControl31.Text = "months"
        '
        'LabelControl34
        '
        LabelControl34.Location = New System.Drawing.Point(8, 6)
        LabelControl34.Name = "LabelControl34"
        LabelControl34.Size = New System.Drawing.Size(80, 13)
        LabelControl34.TabIndex = 72
        LabelControl34.Text = "MOT expiry date"
        '
        'DmsXtraTextEdit17
        '
        Me.DmsXtraTextEdit17.Amc = CType(207, Short)
        Me.DmsXtraTextEdit17.DmsDataControl = Nothing
        Me.DmsXtraTextEdit17.IsMandatory = False
        Me.DmsXtraTextEdit17.Location = New System.Drawing.Point(341, 26)
        Me.DmsXtraTextEdit17.Name = "DmsXtraTextEdit17"
        Me.DmsXtraTextEdit17.QmData = Nothing
        Me.DmsXtraTextEdit17.RecordName = "Vehicle"
        Me.DmsXtraTextEdit17.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit17.Svmc = 0
        Me.DmsXtraTextEdit17.TabIndex = 71
        Me.DmsXtraTextEdit17.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit17.Vmc = CType(4, Short)
        '
        'LabelControl35
        '
        LabelControl35.Location = New System.Drawing.Point(341, 6)
        LabelControl35.Name = "LabelControl35"
        LabelControl35.Size = New System.Drawing.Size(93, 13)
        LabelControl35.TabIndex = 70
        LabelControl35.Text = "Miles at last service"
        '
        'LabelControl36
        '
        LabelControl36.Location = New System.Drawing.Point(179, 6)
        LabelControl36.Name = "LabelControl36"
        LabelControl36.Size = New System.Drawing.Size(93, 13)
        LabelControl36.TabIndex = 69
        LabelControl36.Text = "Date of last service"
        '
        'tabImages2
        '
        tabImages2.Controls.Add(DmsXtraTextEdit2)
        tabImages2.Controls.Add(DmsXtraTextEdit3)
        tabImages2.Controls.Add(DmsLookupModified3)
        tabImages2.Controls.Add(DmsLookupModified4)
        tabImages2.Controls.Add(LabelControl1)
        tabImages2.Controls.Add(LabelControl2)
        tabImages2.Controls.Add(LabelControl3)
        tabImages2.Controls.Add(LabelControl4)
        tabImages2.Controls.Add(DmsLookup2)
        tabImages2.Controls.Add(DmsXtraTextEdit11)
        tabImages2.Controls.Add(DmsXtraTextEdit18)
        tabImages2.Controls.Add(LabelControl25)
        tabImages2.Controls.Add(DmsLookup1)
        tabImages2.Controls.Add(DmsXtraTextEdit1)
        tabImages2.Controls.Add(DmsXtraTextEdit29)
        tabImages2.Controls.Add(LabelControl24)
        tabImages2.Controls.Add(DmsXtraTextEdit12)
        tabImages2.Controls.Add(DmsXtraTextEdit4)
        tabImages2.Controls.Add(LabelControl17)
        tabImages2.Controls.Add(LabelControl23)
        tabImages2.Controls.Add(DmsXtraTextEdit5)
        tabImages2.Controls.Add(LabelControl16)
        tabImages2.Controls.Add(LabelControl22)
        tabImages2.Controls.Add(DmsXtraTextEdit10)
        tabImages2.Controls.Add(LabelControl9)
        tabImages2.Controls.Add(LabelControl15)
        tabImages2.Controls.Add(LabelControl10)
        tabImages2.Controls.Add(DmsXtraTextEdit9)
        tabImages2.Controls.Add(LabelControl11)
        tabImages2.Controls.Add(LabelControl14)
        tabImages2.Controls.Add(DmsXtraTextEdit6)
        tabImages2.Controls.Add(DmsXtraTextEdit8)
        tabImages2.Controls.Add(LabelControl12)
        tabImages2.Controls.Add(LabelControl13)
        tabImages2.Controls.Add(DmsXtraTextEdit7)
        tabImages2.Name = "tabImages2"
        tabImages2.Size = New System.Drawing.Size(486, 266)
        tabImages2.Text = "Extra Information"
        '
        'DmsXtraTextEdit2
        '
        Me.DmsXtraTextEdit2.Amc = CType(75, Short)
        Me.DmsXtraTextEdit2.DmsDataControl = Nothing
        Me.DmsXtraTextEdit2.IsMandatory = False
        Me.DmsXtraTextEdit2.Location = New System.Drawing.Point(7, 239)
        Me.DmsXtraTextEdit2.Name = "DmsXtraTextEdit2"
        Me.DmsXtraTextEdit2.QmData = Nothing
        Me.DmsXtraTextEdit2.RecordName = "AutoTraderData"
        Me.DmsXtraTextEdit2.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit2.Svmc = 0
        Me.DmsXtraTextEdit2.TabIndex = 42
        Me.DmsXtraTextEdit2.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit2.Vmc = 0
        '
        'DmsXtraTextEdit3
        '
        Me.DmsXtraTextEdit3.Amc = CType(74, Short)
        Me.DmsXtraTextEdit3.DmsDataControl = Nothing
        Me.DmsXtraTextEdit3.IsMandatory = False
        Me.DmsXtraTextEdit3.Location = New System.Drawing.Point(311, 194)
        Me.DmsXtraTextEdit3.Name = "DmsXtraTextEdit3"
        Me.DmsXtraTextEdit3.QmData = Nothing
        Me.DmsXtraTextEdit3.RecordName = "AutoTraderData"
        Me.DmsXtraTextEdit3.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit3.Svmc = 0
        Me.DmsXtraTextEdit3.TabIndex = 41
        Me.DmsXtraTextEdit3.Type = DorleVo.DmsXtraTextEdit.DataType.Text
        Me.DmsXtraTextEdit3.Vmc = 0
        '
        'DmsLookupModified3
        '
        Me.DmsLookupModified3.AllowCreate = False
        Me.DmsLookupModified3.Amc = CType(73, Short)
        Me.DmsLookupModified3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookupModified3.Appearance.Options.UseFont = True
        Me.DmsLookupModified3.CacheResults = True
        Me.DmsLookupModified3.DefaultValue = Nothing
        Me.DmsLookupModified3.Description = New String() {"Right", "Left"}
        Me.DmsLookupModified3.DmsDataControl = Nothing
        Me.DmsLookupModified3.DmsRecordName = "AutoTraderData"
        Me.DmsLookupModified3.IsCompany = False
        Me.DmsLookupModified3.Location = New System.Drawing.Point(311, 144)
        Me.DmsLookupModified3.LookupAmc = "0"
        Me.DmsLookupModified3.LookupData = ""
        Me.DmsLookupModified3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookupModified3.LookupItemName = Nothing
        Me.DmsLookupModified3.Name = "DmsLookupModified3"
        Me.DmsLookupModified3.Size = New System.Drawing.Size(100, 23)
        Me.DmsLookupModified3.Svmc = CType(0, Short)
        Me.DmsLookupModified3.TabIndex = 40
        Me.DmsLookupModified3.Value = New String() {"1", "2"}
        Me.DmsLookupModified3.Vmc = CType(0, Short)
        '
        'DmsLookupModified4
        '
        Me.DmsLookupModified4.AllowCreate = False
        Me.DmsLookupModified4.Amc = CType(18, Short)
        Me.DmsLookupModified4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookupModified4.Appearance.Options.UseFont = True
        Me.DmsLookupModified4.CacheResults = True
        Me.DmsLookupModified4.DefaultValue = Nothing
    End Sub

End Class
