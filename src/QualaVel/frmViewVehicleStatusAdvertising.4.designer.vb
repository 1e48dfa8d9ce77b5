Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Partial Class frmViewVehicleStatusAdvertising
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()


        'DmsLookupModified4
        '
        Me.DmsLookupModified4.Description = New String(2) {"Front Wheel Drive", "Rear Wheel Drive ", "Four Wheel Drive "}
        Me.DmsLookupModified4.DmsDataControl = Nothing
        Me.DmsLookupModified4.DmsRecordName = "AutoTraderData"
        Me.DmsLookupModified4.IsCompany = False
        Me.DmsLookupModified4.Location = New System.Drawing.Point(311, 88)
        Me.DmsLookupModified4.LookupAmc = "0"
        Me.DmsLookupModified4.LookupData = ""
        Me.DmsLookupModified4.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookupModified4.LookupItemName = Nothing
        Me.DmsLookupModified4.Name = "DmsLookupModified4"
        Me.DmsLookupModified4.Size = New System.Drawing.Size(100, 23)
        Me.DmsLookupModified4.Svmc = 0
        Me.DmsLookupModified4.TabIndex = 39
        Me.DmsLookupModified4.Value = New String(2) {"1", "2", "3"}
        Me.DmsLookupModified4.Vmc = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(7, 217)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl1.TabIndex = 38
        Me.LabelControl1.Text = "Interior colour"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(311, 172)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl2.TabIndex = 37
        Me.LabelControl2.Text = "Interior trim"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(311, 125)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl3.TabIndex = 36
        Me.LabelControl3.Text = "Drive position"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(312, 69)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl4.TabIndex = 35
        Me.LabelControl4.Text = "Drive system"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox18)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox29)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox28)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox27)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox15)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox10)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox11)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox12)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox8)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox16)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox14)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox9)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox7)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox6)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(486, 266)
        Me.XtraTabPage1.Text = "Includes"
        '
        'DmsCheckBox18
        '
        Me.DmsCheckBox18.Amc = 47
        Me.DmsCheckBox18.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox18.DmsDataControl = Nothing
        Me.DmsCheckBox18.enabled = True
        Me.DmsCheckBox18.FlatStyle = "Flat"
        Me.DmsCheckBox18.Location = New System.Drawing.Point(137, 166)
        Me.DmsCheckBox18.Name = "DmsCheckBox18"
        Me.DmsCheckBox18.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox18.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox18.Properties.Caption = "Available for Sale?"
        Me.DmsCheckBox18.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox18.RecordName = "Vehicle"
        Me.DmsCheckBox18.Size = New System.Drawing.Size(168, 19)
        Me.DmsCheckBox18.Svmc = 0
        Me.DmsCheckBox18.TabIndex = 159
        Me.DmsCheckBox18.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox18.TextImageRelation = Nothing
        Me.DmsCheckBox18.UseVisualStyleBackColor = False
        Me.DmsCheckBox18.Vmc = 1
        '
        'DmsCheckBox29
        '
        Me.DmsCheckBox29.Amc = 220
        Me.DmsCheckBox29.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox29.DmsDataControl = Nothing
        Me.DmsCheckBox29.enabled = True
        Me.DmsCheckBox29.FlatStyle = "Flat"
        Me.DmsCheckBox29.Location = New System.Drawing.Point(175, 90)
        Me.DmsCheckBox29.Name = "DmsCheckBox29"
        Me.DmsCheckBox29.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox29.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox29.Properties.Caption = "Export"
        Me.DmsCheckBox29.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox29.RecordName = "Vehicle"
        Me.DmsCheckBox29.Size = New System.Drawing.Size(166, 19)
        Me.DmsCheckBox29.Svmc = 0
        Me.DmsCheckBox29.TabIndex = 158
        Me.DmsCheckBox29.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox29.TextImageRelation = Nothing
        Me.DmsCheckBox29.UseVisualStyleBackColor = False
        Me.DmsCheckBox29.Vmc = 1
        '
        'DmsCheckBox28
        '
        Me.DmsCheckBox28.Amc = 219
        Me.DmsCheckBox28.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox28.DmsDataControl = Nothing
        Me.DmsCheckBox28.enabled = True
        Me.DmsCheckBox28.FlatStyle = "Flat"
        Me.DmsCheckBox28.Location = New System.Drawing.Point(3, 116)
        Me.DmsCheckBox28.Name = "DmsCheckBox28"
        Me.DmsCheckBox28.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox28.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox28.Properties.Caption = "Specialist"
        Me.DmsCheckBox28.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox28.RecordName = "Vehicle"
        Me.DmsCheckBox28.Size = New System.Drawing.Size(166, 19)
        Me.DmsCheckBox28.Svmc = 0
        Me.DmsCheckBox28.TabIndex = 157
        Me.DmsCheckBox28.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox28.TextImageRelation = Nothing
        Me.DmsCheckBox28.UseVisualStyleBackColor = False
        Me.DmsCheckBox28.Vmc = 1
        '
        'DmsCheckBox27
        '
        Me.DmsCheckBox27.Amc = 218
        Me.DmsCheckBox27.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox27.DmsDataControl = Nothing
        Me.DmsCheckBox27.enabled = True
        Me.DmsCheckBox27.FlatStyle = "Flat"
        Me.DmsCheckBox27.Location = New System.Drawing.Point(3, 194)
        Me.DmsCheckBox27.Name = "DmsCheckBox27"
        Me.DmsCheckBox27.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox27.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox27.Properties.Caption = "Bespoke"
        Me.DmsCheckBox27.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox27.RecordName = "Vehicle"
        Me.DmsCheckBox27.Size = New System.Drawing.Size(166, 19)
        Me.DmsCheckBox27.Svmc = 0
        Me.DmsCheckBox27.TabIndex = 156
        Me.DmsCheckBox27.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox27.TextImageRelation = Nothing
        Me.DmsCheckBox27.UseVisualStyleBackColor = False
        Me.DmsCheckBox27.Vmc = 1
        '
        'DmsCheckBox15
        '
        Me.DmsCheckBox15.Amc = 202
        Me.DmsCheckBox15.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox15.DmsDataControl = Nothing
        Me.DmsCheckBox15.enabled = True
        Me.DmsCheckBox15.FlatStyle = "Flat"
        Me.DmsCheckBox15.Location = New System.Drawing.Point(175, 16)
        Me.DmsCheckBox15.Name = "DmsCheckBox15"
        Me.DmsCheckBox15.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox15.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox15.Properties.Caption = "Dealer Approved"
        Me.DmsCheckBox15.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox15.RecordName = "Vehicle"
        Me.DmsCheckBox15.Size = New System.Drawing.Size(166, 19)
        Me.DmsCheckBox15.Svmc = 0
        Me.DmsCheckBox15.TabIndex = 149
        Me.DmsCheckBox15.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox15.TextImageRelation = Nothing
        Me.DmsCheckBox15.UseVisualStyleBackColor = False
        Me.DmsCheckBox15.Vmc = 1
        '
        'DmsCheckBox10
        '
        Me.DmsCheckBox10.Amc = 195
        Me.DmsCheckBox10.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox10.DmsDataControl = Nothing
        Me.DmsCheckBox10.enabled = True
        Me.DmsCheckBox10.FlatStyle = "Flat"
        Me.DmsCheckBox10.Location = New System.Drawing.Point(4, 16)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox10.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox10.Properties.Caption = "Delivery Cost Included"
        Me.DmsCheckBox10.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox10.RecordName = "Vehicle"
        Me.DmsCheckBox10.Size = New System.Drawing.Size(166, 19)
        Me.DmsCheckBox10.Svmc = 0
        Me.DmsCheckBox10.TabIndex = 146
        Me.DmsCheckBox10.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox10.TextImageRelation = Nothing
        Me.DmsCheckBox10.UseVisualStyleBackColor = False
        Me.DmsCheckBox10.Vmc = 1
        '
        'DmsCheckBox11
        '
        Me.DmsCheckBox11.Amc = 201
        Me.DmsCheckBox11.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox11.DmsDataControl = Nothing
        Me.DmsCheckBox11.enabled = True
        Me.DmsCheckBox11.FlatStyle = "Flat"
        Me.DmsCheckBox11.Location = New System.Drawing.Point(175, 40)
        Me.DmsCheckBox11.Name = "DmsCheckBox11"
        Me.DmsCheckBox11.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox11.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox11.Properties.Caption = "Reg Fee Included"
        Me.DmsCheckBox11.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox11.RecordName = "Vehicle"
        Me.DmsCheckBox11.Size = New System.Drawing.Size(166, 19)
        Me.DmsCheckBox11.Svmc = 0
        Me.DmsCheckBox11.TabIndex = 150
        Me.DmsCheckBox11.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox11.TextImageRelation = Nothing
        Me.DmsCheckBox11.UseVisualStyleBackColor = False
        Me.DmsCheckBox11.Vmc = 1
        '
        'DmsCheckBox12
        '
        Me.DmsCheckBox12.Amc = 197
        Me.DmsCheckBox12.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox12.DmsDataControl = Nothing
        Me.DmsCheckBox12.enabled = True
        Me.DmsCheckBox12.FlatStyle = "Flat"
        Me.DmsCheckBox12.Location = New System.Drawing.Point(3, 40)
        Me.DmsCheckBox12.Name = "DmsCheckBox12"
        Me.DmsCheckBox12.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox12.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox12.Properties.Caption = "Tax Included"
        Me.DmsCheckBox12.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox12.RecordName = "Vehicle"
        Me.DmsCheckBox12.Size = New System.Drawing.Size(166, 19)
        Me.DmsCheckBox12.Svmc = 0
        Me.DmsCheckBox12.TabIndex = 147
        Me.DmsCheckBox12.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox12.TextImageRelation = Nothing
        Me.DmsCheckBox12.UseVisualStyleBackColor = False
        Me.DmsCheckBox12.Vmc = 1
        '
        'DmsCheckBox8
        '
        Me.DmsCheckBox8.Amc = 199
        Me.DmsCheckBox8.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox8.DmsDataControl = Nothing
        Me.DmsCheckBox8.enabled = True
        Me.DmsCheckBox8.FlatStyle = "Flat"
        Me.DmsCheckBox8.Location = New System.Drawing.Point(3, 64)
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox8.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox8.Properties.Caption = "Franchise Approved"
        Me.DmsCheckBox8.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox8.RecordName = "Vehicle"
        Me.DmsCheckBox8.Size = New System.Drawing.Size(166, 19)
        Me.DmsCheckBox8.Svmc = 0
        Me.DmsCheckBox8.TabIndex = 148
        Me.DmsCheckBox8.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox8.TextImageRelation = Nothing
        Me.DmsCheckBox8.UseVisualStyleBackColor = False
        Me.DmsCheckBox8.Vmc = 1
        '
        'DmsCheckBox16
        '
        Me.DmsCheckBox16.Amc = 204
        Me.DmsCheckBox16.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox16.DmsDataControl = Nothing
        Me.DmsCheckBox16.enabled = True
        Me.DmsCheckBox16.FlatStyle = "Flat"
        Me.DmsCheckBox16.Location = New System.Drawing.Point(5, 220)
        Me.DmsCheckBox16.Name = "DmsCheckBox16"
        Me.DmsCheckBox16.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox16.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox16.Properties.Caption = "Car Data Check"
        Me.DmsCheckBox16.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox16.RecordName = "Vehicle"
        Me.DmsCheckBox16.Size = New System.Drawing.Size(164, 19)
        Me.DmsCheckBox16.Svmc = 0
        Me.DmsCheckBox16.TabIndex = 154
        Me.DmsCheckBox16.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox16.TextImageRelation = Nothing
        Me.DmsCheckBox16.UseVisualStyleBackColor = False
        Me.DmsCheckBox16.Vmc = 1
        '
        'DmsCheckBox14
        '
        Me.DmsCheckBox14.Amc = 203
        Me.DmsCheckBox14.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox14.DmsDataControl = Nothing
        Me.DmsCheckBox14.enabled = True
        Me.DmsCheckBox14.FlatStyle = "Flat"
        Me.DmsCheckBox14.Location = New System.Drawing.Point(3, 90)
        Me.DmsCheckBox14.Name = "DmsCheckBox14"
        Me.DmsCheckBox14.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox14.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox14.Properties.Caption = "Pre Registred "
        Me.DmsCheckBox14.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox14.RecordName = "Vehicle"
        Me.DmsCheckBox14.Size = New System.Drawing.Size(166, 19)
        Me.DmsCheckBox14.Svmc = 0
        Me.DmsCheckBox14.TabIndex = 155
        Me.DmsCheckBox14.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox14.TextImageRelation = Nothing
        Me.DmsCheckBox14.UseVisualStyleBackColor = False
        Me.DmsCheckBox14.Vmc = 1
        '
        'DmsCheckBox9
        '
        Me.DmsCheckBox9.Amc = 198
        Me.DmsCheckBox9.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox9.DmsDataControl = Nothing
        Me.DmsCheckBox9.enabled = True
        Me.DmsCheckBox9.FlatStyle = "Flat"
        Me.DmsCheckBox9.Location = New System.Drawing.Point(3, 168)
        Me.DmsCheckBox9.Name = "DmsCheckBox9"
        Me.DmsCheckBox9.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox9.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox9.Properties.Caption = "Hpi Check"
        Me.DmsCheckBox9.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox9.RecordName = "Vehicle"
        Me.DmsCheckBox9.Size = New System.Drawing.Size(166, 19)
        Me.DmsCheckBox9.Svmc = 0
        Me.DmsCheckBox9.TabIndex = 153
        Me.DmsCheckBox9.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox9.TextImageRelation = Nothing
        Me.DmsCheckBox9.UseVisualStyleBackColor = False
        Me.DmsCheckBox9.Vmc = 1
        '
        'DmsCheckBox7
        '
        Me.DmsCheckBox7.Amc = 196
        Me.DmsCheckBox7.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox7.DmsDataControl = Nothing
        Me.DmsCheckBox7.enabled = True
        Me.DmsCheckBox7.FlatStyle = "Flat"
        Me.DmsCheckBox7.Location = New System.Drawing.Point(3, 142)
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox7.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox7.Properties.Caption = "Ex Demo"
        Me.DmsCheckBox7.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox7.RecordName = "Vehicle"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(166, 19)
        Me.DmsCheckBox7.Svmc = 0
        Me.DmsCheckBox7.TabIndex = 152
        Me.DmsCheckBox7.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox7.TextImageRelation = Nothing
        Me.DmsCheckBox7.UseVisualStyleBackColor = False
        Me.DmsCheckBox7.Vmc = 1
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 194
        Me.DmsCheckBox6.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox6.DmsDataControl = Nothing
        Me.DmsCheckBox6.enabled = True
        Me.DmsCheckBox6.FlatStyle = "Flat"
        Me.DmsCheckBox6.Location = New System.Drawing.Point(175, 64)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox6.Properties.Caption = "Special Offer"
        Me.DmsCheckBox6.Properties.GlyphAlignment = CType(DevExpress.Utils.HorzAlignment.Far, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox6.RecordName = "Vehicle"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(166, 19)
        Me.DmsCheckBox6.Svmc = 0
        Me.DmsCheckBox6.TabIndex = 151
        Me.DmsCheckBox6.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBox6.TextImageRelation = Nothing
        Me.DmsCheckBox6.UseVisualStyleBackColor = False
        Me.DmsCheckBox6.Vmc = 1
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.DmsTextBox27)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(486, 266)
        Me.XtraTabPage7.Text = "Advertising Notes"
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.AIPrompt = ""
        Me.DmsTextBox27.Amc = 45
        Me.DmsTextBox27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.HintText = ""
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(3, 3)
        Me.DmsTextBox27.MultiLine = True
        Me.DmsTextBox27.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.ReadOnly = False
        Me.DmsTextBox27.RecordName = "Vehicle"
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(466, 251)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 144
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox27.Vmc = 0
        Me.DmsTextBox27.WordWrap = False
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.DmsLookup11)
        Me.XtraTabPage3.Controls.Add(Me.DmsLabel24)
        Me.XtraTabPage3.Controls.Add(Me.DmsLookup10)
        Me.XtraTabPage3.Controls.Add(Me.DmsLabel21)
        Me.XtraTabPage3.Controls.Add(Me.DmsLookup8)
        Me.XtraTabPage3.Controls.Add(Me.DmsLabel19)
        Me.XtraTabPage3.Controls.Add(Me.DmsLookup5)
        Me.XtraTabPage3.Controls.Add(Me.DmsLabel10)
        Me.XtraTabPage3.Controls.Add(Me.DmsLookup4)
        Me.XtraTabPage3.Controls.Add(Me.DmsLabel9)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(486, 266)
        Me.XtraTabPage3.Text = "Other"
        '
        'DmsLookup11
        '
        Me.DmsLookup11.AllowCreate = False
        Me.DmsLookup11.Amc = 221
        Me.DmsLookup11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup11.Appearance.Options.UseFont = True
        Me.DmsLookup11.CacheResults = True
        Me.DmsLookup11.DefaultValue = "1"
        Me.DmsLookup11.Description = New String(-1) {}
        Me.DmsLookup11.DmsDataControl = Nothing
        Me.DmsLookup11.DmsRecordName = "Vehicle"
        Me.DmsLookup11.IsCompany = False
        Me.DmsLookup11.Location = New System.Drawing.Point(294, 44)
        Me.DmsLookup11.LookupAmc = "0"
        Me.DmsLookup11.LookupData = ""
        Me.DmsLookup11.LookupFileName = ""
        Me.DmsLookup11.LookupItemName = ""
        Me.DmsLookup11.Name = "DmsLookup11"
        Me.DmsLookup11.Size = New System.Drawing.Size(79, 24)
        Me.DmsLookup11.Svmc = 0
        Me.DmsLookup11.TabIndex = 163
        Me.DmsLookup11.Value = New String(-1) {}
        Me.DmsLookup11.Vmc = 0
        '
        'DmsLabel24
        '
        Me.DmsLabel24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel24.ImageAlign = Nothing
        Me.DmsLabel24.Location = New System.Drawing.Point(204, 49)
        Me.DmsLabel24.Name = "DmsLabel24"
        Me.DmsLabel24.Size = New System.Drawing.Size(22, 13)
        Me.DmsLabel24.TabIndex = 166
        Me.DmsLabel24.Text = "Size "
        Me.DmsLabel24.TextAlign = Nothing
        '
        'DmsLookup10
        '
        Me.DmsLookup10.AllowCreate = False
        Me.DmsLookup10.Amc = 215
        Me.DmsLookup10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup10.Appearance.Options.UseFont = True
        Me.DmsLookup10.CacheResults = True
        Me.DmsLookup10.DefaultValue = "0"
        Me.DmsLookup10.Description = New String() {"Right", "Left"}
        Me.DmsLookup10.DmsDataControl = Nothing
        Me.DmsLookup10.DmsRecordName = "Vehicle"
        Me.DmsLookup10.IsCompany = False
        Me.DmsLookup10.Location = New System.Drawing.Point(294, 86)
        Me.DmsLookup10.LookupAmc = "0"
        Me.DmsLookup10.LookupData = ""
        Me.DmsLookup10.LookupFileName = ""
        Me.DmsLookup10.LookupItemName = ""
        Me.DmsLookup10.Name = "DmsLookup10"
        Me.DmsLookup10.Size = New System.Drawing.Size(79, 24)
        Me.DmsLookup10.Svmc = 0
        Me.DmsLookup10.TabIndex = 162
        Me.DmsLookup10.Value = New String() {"1", "2"}
        Me.DmsLookup10.Vmc = 0
        '
        'DmsLabel21
        '
        Me.DmsLabel21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel21.ImageAlign = Nothing
        Me.DmsLabel21.Location = New System.Drawing.Point(204, 91)
        Me.DmsLabel21.Name = "DmsLabel21"
        Me.DmsLabel21.Size = New System.Drawing.Size(48, 13)
        Me.DmsLabel21.TabIndex = 165
        Me.DmsLabel21.Text = "Drive Side"
        Me.DmsLabel21.TextAlign = Nothing
        '
        'DmsLookup8
        '
        Me.DmsLookup8.AllowCreate = False
        Me.DmsLookup8.Amc = 214
        Me.DmsLookup8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup8.Appearance.Options.UseFont = True
        Me.DmsLookup8.CacheResults = True
        Me.DmsLookup8.DefaultValue = "0"
        Me.DmsLookup8.Description = New String() {"2X4", "4X4", "6X6"}
        Me.DmsLookup8.DmsDataControl = Nothing
        Me.DmsLookup8.DmsRecordName = "Vehicle"
        Me.DmsLookup8.IsCompany = False
        Me.DmsLookup8.Location = New System.Drawing.Point(112, 133)
        Me.DmsLookup8.LookupAmc = "0"
        Me.DmsLookup8.LookupData = ""
        Me.DmsLookup8.LookupFileName = ""
        Me.DmsLookup8.LookupItemName = ""
        Me.DmsLookup8.Name = "DmsLookup8"
        Me.DmsLookup8.Size = New System.Drawing.Size(79, 24)
        Me.DmsLookup8.Svmc = 0
        Me.DmsLookup8.TabIndex = 161
        Me.DmsLookup8.Value = New String() {"1", "2", "3"}
        Me.DmsLookup8.Vmc = 0
        '
        'DmsLabel19
        '
        Me.DmsLabel19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel19.ImageAlign = Nothing
        Me.DmsLabel19.Location = New System.Drawing.Point(22, 138)
        Me.DmsLabel19.Name = "DmsLabel19"
        Me.DmsLabel19.Size = New System.Drawing.Size(47, 13)
        Me.DmsLabel19.TabIndex = 164
        Me.DmsLabel19.Text = "Drivetrain"
        Me.DmsLabel19.TextAlign = Nothing
        '
        'DmsLookup5
        '
        Me.DmsLookup5.AllowCreate = False
        Me.DmsLookup5.Amc = 192
        Me.DmsLookup5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup5.Appearance.Options.UseFont = True
        Me.DmsLookup5.CacheResults = True
        Me.DmsLookup5.DefaultValue = "1"
        Me.DmsLookup5.Description = Nothing
        Me.DmsLookup5.DmsDataControl = Nothing
        Me.DmsLookup5.DmsRecordName = "Vehicle"
        Me.DmsLookup5.IsCompany = False
        Me.DmsLookup5.Location = New System.Drawing.Point(112, 86)
        Me.DmsLookup5.LookupAmc = "1"
        Me.DmsLookup5.LookupData = ""
        Me.DmsLookup5.LookupFileName = "DMS.TEXT"
        Me.DmsLookup5.LookupItemName = "VEHICLE.ORIGIN"
        Me.DmsLookup5.Name = "DmsLookup5"
        Me.DmsLookup5.Size = New System.Drawing.Size(79, 24)
        Me.DmsLookup5.Svmc = 0
        Me.DmsLookup5.TabIndex = 135
        Me.DmsLookup5.Value = Nothing
        Me.DmsLookup5.Vmc = 0
        '
        'DmsLabel10
        '
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(22, 91)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(28, 13)
        Me.DmsLabel10.TabIndex = 136
        Me.DmsLabel10.Text = "Origin"
        Me.DmsLabel10.TextAlign = Nothing
        '
        'DmsLookup4
        '
        Me.DmsLookup4.AllowCreate = True
        Me.DmsLookup4.Amc = 188
        Me.DmsLookup4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup4.Appearance.Options.UseFont = True
        Me.DmsLookup4.CacheResults = True
        Me.DmsLookup4.DefaultValue = Nothing
        Me.DmsLookup4.Description = Nothing
        Me.DmsLookup4.DmsDataControl = Nothing
        Me.DmsLookup4.DmsRecordName = "Vehicle"
        Me.DmsLookup4.IsCompany = False
        Me.DmsLookup4.Location = New System.Drawing.Point(112, 44)
        Me.DmsLookup4.LookupAmc = "1"
        Me.DmsLookup4.LookupData = ""
        Me.DmsLookup4.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup4.LookupItemName = "VEHICLE.ADVERT.CATEGORY"
        Me.DmsLookup4.Name = "DmsLookup4"
        Me.DmsLookup4.Size = New System.Drawing.Size(114, 24)
        Me.DmsLookup4.Svmc = 0
        Me.DmsLookup4.TabIndex = 126
        Me.DmsLookup4.Value = Nothing
        Me.DmsLookup4.Vmc = 1
        '
        'DmsLabel9
        '
        Me.DmsLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(22, 42)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(85, 26)
        Me.DmsLabel9.TabIndex = 127
        Me.DmsLabel9.Text = "Advertising Vehicle Category"
        Me.DmsLabel9.TextAlign = Nothing
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraTextEdit19)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraMemoEdit1)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl56)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBoxModified4)
        Me.XtraTabPage4.Controls.Add(Me.DmsLookup12)
        Me.XtraTabPage4.Controls.Add(Me.DmsLookupModified1)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraDateEdit6)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraDateEdit3)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraDateEdit2)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraDateEdit1)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraTextEdit28)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl55)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraTextEdit25)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl52)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraTextEdit26)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl53)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraTextEdit27)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl54)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl51)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl40)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl41)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl42)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraTextEdit13)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl43)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl44)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraTextEdit21)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl45)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl47)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraTextEdit22)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl48)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraTextEdit23)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl49)
        Me.XtraTabPage4.Controls.Add(Me.DmsXtraTextEdit24)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl50)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(486, 266)
        Me.XtraTabPage4.Text = "Stock Management"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(328, 50)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl5.TabIndex = 104
        Me.LabelControl5.Text = "Derivertive Id"
        '
        'DmsXtraTextEdit19
        '
        Me.DmsXtraTextEdit19.Amc = 231
        Me.DmsXtraTextEdit19.DmsDataControl = Nothing
        Me.DmsXtraTextEdit19.IsMandatory = False
        Me.DmsXtraTextEdit19.Location = New System.Drawing.Point(328, 69)
        Me.DmsXtraTextEdit19.Name = "DmsXtraTextEdit19"
        Me.DmsXtraTextEdit19.Properties.ReadOnly = True
        Me.DmsXtraTextEdit19.QmData = Nothing
        Me.DmsXtraTextEdit19.RecordName = "Vehicle"
        Me.DmsXtraTextEdit19.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraTextEdit19.Svmc = 0
        Me.DmsXtraTextEdit19.TabIndex = 103
        Me.DmsXtraTextEdit19.Type = DorleVo.DmsXtraTextEdit.DataType.Normal
        Me.DmsXtraTextEdit19.Vmc = 12
        '
        'DmsXtraMemoEdit1
        '
        Me.DmsXtraMemoEdit1.Amc = 45
        Me.DmsXtraMemoEdit1.DmsDataControl = Nothing
        Me.DmsXtraMemoEdit1.IsMandatory = False
        Me.DmsXtraMemoEdit1.Location = New System.Drawing.Point(61, 370)
        Me.DmsXtraMemoEdit1.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(253)
        Me.DmsXtraMemoEdit1.Name = "DmsXtraMemoEdit1"
        Me.DmsXtraMemoEdit1.QmData = Nothing
        Me.DmsXtraMemoEdit1.RecordName = "Vehicle"
        Me.DmsXtraMemoEdit1.Size = New System.Drawing.Size(436, 52)
        Me.DmsXtraMemoEdit1.Svmc = 0
        Me.DmsXtraMemoEdit1.TabIndex = 102
        Me.DmsXtraMemoEdit1.Vmc = 0
        '
        'LabelControl56
        '
        Me.LabelControl56.Location = New System.Drawing.Point(61, 350)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl56.TabIndex = 101
        Me.LabelControl56.Text = "Additional notes"
        '
        'DmsCheckBoxModified4
        '
        Me.DmsCheckBoxModified4.Amc = 200
        Me.DmsCheckBoxModified4.CheckAlign = CType(DevExpress.Utils.HorzAlignment.Near, DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBoxModified4.DmsDataControl = Nothing
        Me.DmsCheckBoxModified4.enabled = True
        Me.DmsCheckBoxModified4.FlatStyle = Nothing
        Me.DmsCheckBoxModified4.Location = New System.Drawing.Point(220, 69)
        Me.DmsCheckBoxModified4.Name = "DmsCheckBoxModified4"
        Me.DmsCheckBoxModified4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBoxModified4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBoxModified4.Properties.Caption = "V5"
        Me.DmsCheckBoxModified4.RecordName = "Vehicle"
        Me.DmsCheckBoxModified4.Size = New System.Drawing.Size(75, 19)
        Me.DmsCheckBoxModified4.Svmc = 0
        Me.DmsCheckBoxModified4.TabIndex = 100
        Me.DmsCheckBoxModified4.TextAlign = CType(DevExpress.Utils.HorzAlignment.[Default], DevExpress.Utils.HorzAlignment)
        Me.DmsCheckBoxModified4.TextImageRelation = Nothing
        Me.DmsCheckBoxModified4.UseVisualStyleBackColor = False
        Me.DmsCheckBoxModified4.Vmc = 1
        '
        'DmsLookup12
        '
        Me.DmsLookup12.AllowCreate = False
        Me.DmsLookup12.Amc = 93
        Me.DmsLookup12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup12.Appearance.Options.UseFont = True
        Me.DmsLookup12.CacheResults = False
        Me.DmsLookup12.DefaultValue = Nothing
        Me.DmsLookup12.Description = New String() {"Margin", "Qualifying"}
        Me.DmsLookup12.DmsDataControl = Nothing
        Me.DmsLookup12.DmsRecordName = "Vehicle"
        Me.DmsLookup12.Enabled = False
        Me.DmsLookup12.IsCompany = False
        Me.DmsLookup12.Location = New System.Drawing.Point(6, 115)
        Me.DmsLookup12.LookupAmc = "0"
        Me.DmsLookup12.LookupData = ""
        Me.DmsLookup12.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup12.LookupItemName = Nothing
        Me.DmsLookup12.Name = "DmsLookup12"
        Me.DmsLookup12.Size = New System.Drawing.Size(84, 23)
        Me.DmsLookup12.Svmc = 0
        Me.DmsLookup12.TabIndex = 99
        Me.DmsLookup12.Value = New String() {"1", "0"}
        Me.DmsLookup12.Vmc = 0
        '
        'DmsLookupModified1
        '
        Me.DmsLookupModified1.AllowCreate = False
        Me.DmsLookupModified1.Amc = 192
        Me.DmsLookupModified1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookupModified1.Appearance.Options.UseFont = True
        Me.DmsLookupModified1.CacheResults = False
        Me.DmsLookupModified1.DefaultValue = "1"
        Me.DmsLookupModified1.Description = New String(-1) {}
        Me.DmsLookupModified1.DmsDataControl = Nothing
        Me.DmsLookupModified1.DmsRecordName = "Vehicle"
        Me.DmsLookupModified1.IsCompany = False
        Me.DmsLookupModified1.Location = New System.Drawing.Point(6, 74)
        Me.DmsLookupModified1.LookupAmc = "1"
        Me.DmsLookupModified1.LookupData = ""
        Me.DmsLookupModified1.LookupFileName = "DMS.TEXT"
        Me.DmsLookupModified1.LookupItemName = "VEHICLE.ORIGIN"
        Me.DmsLookupModified1.Name = "DmsLookupModified1"
        Me.DmsLookupModified1.Size = New System.Drawing.Size(84, 23)
        Me.DmsLookupModified1.Svmc = 0
        Me.DmsLookupModified1.TabIndex = 98
        Me.DmsLookupModified1.Value = New String(-1) {}
        Me.DmsLookupModified1.Vmc = 0
        '
        'DmsXtraDateEdit6
        '
        Me.DmsXtraDateEdit6.Amc = 7
        Me.DmsXtraDateEdit6.DmsDataControl = Nothing
        Me.DmsXtraDateEdit6.EditValue = Nothing
        Me.DmsXtraDateEdit6.IsMandatory = False
        Me.DmsXtraDateEdit6.Location = New System.Drawing.Point(220, 118)
        Me.DmsXtraDateEdit6.Name = "DmsXtraDateEdit6"
        Me.DmsXtraDateEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DmsXtraDateEdit6.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DmsXtraDateEdit6.Properties.ReadOnly = True
        Me.DmsXtraDateEdit6.QmData = Nothing
        Me.DmsXtraDateEdit6.RecordName = "vehicle"
        Me.DmsXtraDateEdit6.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraDateEdit6.Svmc = 0
        Me.DmsXtraDateEdit6.TabIndex = 97
        Me.DmsXtraDateEdit6.Vmc = 0
        '
        'DmsXtraDateEdit3
        '
        Me.DmsXtraDateEdit3.Amc = 15
        Me.DmsXtraDateEdit3.DmsDataControl = Nothing
        Me.DmsXtraDateEdit3.EditValue = Nothing
        Me.DmsXtraDateEdit3.IsMandatory = False
        Me.DmsXtraDateEdit3.Location = New System.Drawing.Point(220, 166)
        Me.DmsXtraDateEdit3.Name = "DmsXtraDateEdit3"
        Me.DmsXtraDateEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DmsXtraDateEdit3.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DmsXtraDateEdit3.Properties.ReadOnly = True
        Me.DmsXtraDateEdit3.QmData = Nothing
        Me.DmsXtraDateEdit3.RecordName = "Vehicle"
        Me.DmsXtraDateEdit3.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraDateEdit3.Svmc = 0
        Me.DmsXtraDateEdit3.TabIndex = 96
        Me.DmsXtraDateEdit3.Vmc = 0
        '
        'DmsXtraDateEdit2
        '
        Me.DmsXtraDateEdit2.Amc = 14
        Me.DmsXtraDateEdit2.DmsDataControl = Nothing
        Me.DmsXtraDateEdit2.EditValue = Nothing
        Me.DmsXtraDateEdit2.IsMandatory = False
        Me.DmsXtraDateEdit2.Location = New System.Drawing.Point(105, 166)
        Me.DmsXtraDateEdit2.Name = "DmsXtraDateEdit2"
        Me.DmsXtraDateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DmsXtraDateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DmsXtraDateEdit2.Properties.ReadOnly = True
        Me.DmsXtraDateEdit2.QmData = Nothing
        Me.DmsXtraDateEdit2.RecordName = "Vehicle"
        Me.DmsXtraDateEdit2.Size = New System.Drawing.Size(100, 20)
        Me.DmsXtraDateEdit2.Svmc = 0
        Me.DmsXtraDateEdit2.TabIndex = 95
        Me.DmsXtraDateEdit2.Vmc = 0
        '
        'DmsXtraDateEdit1
        '
        Me.DmsXtraDateEdit1.Amc = 37
        Me.DmsXtraDateEdit1.DmsDataControl = Nothing
        Me.DmsXtraDateEdit1.EditValue = Nothing
        Me.DmsXtraDateEdit1.IsMandatory = False
    End Sub

End Class
