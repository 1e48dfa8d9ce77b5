Partial Class frmMaintEnqManager
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.DmsLabel1.Text = "Days"
        Me.DmsLabel1.TextAlign = Nothing
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = True
        Me.btnSave.Enabled = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(869, 127)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(86, 27)
        Me.btnSave.TabIndex = 39
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        Me.txtDescription.Amc = 2
        Me.txtDescription.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Appearance.Options.UseFont = True
        Me.txtDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDescription.DmsDataControl = Nothing
        Me.txtDescription.Enabled = False
        Me.txtDescription.IsModified = False
        Me.txtDescription.IsSage = False
        Me.txtDescription.Location = New System.Drawing.Point(659, 44)
        Me.txtDescription.MultiLine = False
        Me.txtDescription.MultiLineSeperator = "ü"
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Password = False
        Me.txtDescription.RecordName = "type"
        Me.txtDescription.SelectionStart = CType(0, Object)
        Me.txtDescription.Size = New System.Drawing.Size(296, 24)
        Me.txtDescription.Svmc = 0
        Me.txtDescription.TabIndex = 37
        Me.txtDescription.Type = DorleVo.DmsTextBox.DataType.String
        Me.txtDescription.Vmc = 0
        Me.txtDays.Amc = 3
        Me.txtDays.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDays.Appearance.Options.UseFont = True
        Me.txtDays.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDays.DmsDataControl = Nothing
        Me.txtDays.Enabled = False
        Me.txtDays.IsModified = False
        Me.txtDays.IsSage = False
        Me.txtDays.Location = New System.Drawing.Point(659, 75)
        Me.txtDays.MultiLine = False
        Me.txtDays.MultiLineSeperator = "ü"
        Me.txtDays.Name = "txtDays"
        Me.txtDays.Password = False
        Me.txtDays.RecordName = "type"
        Me.txtDays.SelectionStart = CType(0, Object)
        Me.txtDays.Size = New System.Drawing.Size(76, 24)
        Me.txtDays.Svmc = 0
        Me.txtDays.TabIndex = 38
        Me.txtDays.Type = DorleVo.DmsTextBox.DataType.String
        Me.txtDays.Vmc = 0
        '
        'tabCIS
        '
        Me.tabCIS.Controls.Add(Me.BtnSaveCSI)
        Me.tabCIS.Controls.Add(Me.XtraTabControl1)
        Me.tabCIS.Name = "tabCIS"
        Me.tabCIS.Size = New System.Drawing.Size(993, 565)
        Me.tabCIS.Text = "CIS"
        '
        'BtnSaveCSI
        '
        Me.BtnSaveCSI.Location = New System.Drawing.Point(454, 432)
        Me.BtnSaveCSI.Name = "BtnSaveCSI"
        Me.BtnSaveCSI.Size = New System.Drawing.Size(75, 23)
        Me.BtnSaveCSI.TabIndex = 35
        Me.BtnSaveCSI.Text = "Save"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(9, 9)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
        Me.XtraTabControl1.Size = New System.Drawing.Size(525, 415)
        Me.XtraTabControl1.TabIndex = 34
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6})
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox26)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox25)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox24)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox6)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox23)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox7)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox22)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox5)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox21)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox8)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox20)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox4)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox19)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox9)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox18)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox3)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox17)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox10)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox2)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox11)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(523, 390)
        Me.XtraTabPage3.Text = "Part Exchange"
        '
        'DmsCheckBox26
        '
        Me.DmsCheckBox26.Amc = 12
        Me.DmsCheckBox26.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox26.DmsDataControl = Nothing
        Me.DmsCheckBox26.enabled = True
        Me.DmsCheckBox26.FlatStyle = Nothing
        Me.DmsCheckBox26.Location = New System.Drawing.Point(20, 47)
        Me.DmsCheckBox26.Name = "DmsCheckBox26"
        Me.DmsCheckBox26.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox26.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox26.Properties.Caption = "Reg Date"
        Me.DmsCheckBox26.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox26.RecordName = "CISSettings"
        Me.DmsCheckBox26.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox26.Svmc = 1
        Me.DmsCheckBox26.TabIndex = 44
        Me.DmsCheckBox26.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox26.TextImageRelation = Nothing
        Me.DmsCheckBox26.UseVisualStyleBackColor = False
        Me.DmsCheckBox26.Vmc = 1
        '
        'DmsCheckBox25
        '
        Me.DmsCheckBox25.Amc = 13
        Me.DmsCheckBox25.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox25.DmsDataControl = Nothing
        Me.DmsCheckBox25.enabled = True
        Me.DmsCheckBox25.FlatStyle = Nothing
        Me.DmsCheckBox25.Location = New System.Drawing.Point(295, 243)
        Me.DmsCheckBox25.Name = "DmsCheckBox25"
        Me.DmsCheckBox25.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox25.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox25.Properties.Caption = "Main Reason to Change"
        Me.DmsCheckBox25.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox25.RecordName = "CISSettings"
        Me.DmsCheckBox25.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox25.Svmc = 2
        Me.DmsCheckBox25.TabIndex = 43
        Me.DmsCheckBox25.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox25.TextImageRelation = Nothing
        Me.DmsCheckBox25.UseVisualStyleBackColor = False
        Me.DmsCheckBox25.Vmc = 18
        '
        'DmsCheckBox24
        '
        Me.DmsCheckBox24.Amc = 13
        Me.DmsCheckBox24.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox24.DmsDataControl = Nothing
        Me.DmsCheckBox24.enabled = True
        Me.DmsCheckBox24.FlatStyle = Nothing
        Me.DmsCheckBox24.Location = New System.Drawing.Point(295, 215)
        Me.DmsCheckBox24.Name = "DmsCheckBox24"
        Me.DmsCheckBox24.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox24.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox24.Properties.Caption = "Non Standard Extras Going"
        Me.DmsCheckBox24.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox24.RecordName = "CISSettings"
        Me.DmsCheckBox24.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox24.Svmc = 2
        Me.DmsCheckBox24.TabIndex = 42
        Me.DmsCheckBox24.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox24.TextImageRelation = Nothing
        Me.DmsCheckBox24.UseVisualStyleBackColor = False
        Me.DmsCheckBox24.Vmc = 17
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 13
        Me.DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox6.DmsDataControl = Nothing
        Me.DmsCheckBox6.enabled = True
        Me.DmsCheckBox6.FlatStyle = Nothing
        Me.DmsCheckBox6.Location = New System.Drawing.Point(20, 187)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox6.Properties.Caption = "RFL"
        Me.DmsCheckBox6.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox6.RecordName = "CISSettings"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox6.Svmc = 0
        Me.DmsCheckBox6.TabIndex = 25
        Me.DmsCheckBox6.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox6.TextImageRelation = Nothing
        Me.DmsCheckBox6.UseVisualStyleBackColor = False
        Me.DmsCheckBox6.Vmc = 5
        '
        'DmsCheckBox23
        '
        Me.DmsCheckBox23.Amc = 13
        Me.DmsCheckBox23.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox23.DmsDataControl = Nothing
        Me.DmsCheckBox23.enabled = True
        Me.DmsCheckBox23.FlatStyle = Nothing
        Me.DmsCheckBox23.Location = New System.Drawing.Point(295, 187)
        Me.DmsCheckBox23.Name = "DmsCheckBox23"
        Me.DmsCheckBox23.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox23.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox23.Properties.Caption = "Non Standard Extras Staying"
        Me.DmsCheckBox23.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox23.RecordName = "CISSettings"
        Me.DmsCheckBox23.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox23.Svmc = 2
        Me.DmsCheckBox23.TabIndex = 41
        Me.DmsCheckBox23.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox23.TextImageRelation = Nothing
        Me.DmsCheckBox23.UseVisualStyleBackColor = False
        Me.DmsCheckBox23.Vmc = 16
        '
        'DmsCheckBox7
        '
        Me.DmsCheckBox7.Amc = 13
        Me.DmsCheckBox7.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.DmsDataControl = Nothing
        Me.DmsCheckBox7.enabled = True
        Me.DmsCheckBox7.FlatStyle = Nothing
        Me.DmsCheckBox7.Location = New System.Drawing.Point(20, 215)
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox7.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox7.Properties.Caption = "Mileage"
        Me.DmsCheckBox7.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.RecordName = "CISSettings"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox7.Svmc = 0
        Me.DmsCheckBox7.TabIndex = 26
        Me.DmsCheckBox7.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox7.TextImageRelation = Nothing
        Me.DmsCheckBox7.UseVisualStyleBackColor = False
        Me.DmsCheckBox7.Vmc = 6
        '
        'DmsCheckBox22
        '
        Me.DmsCheckBox22.Amc = 13
        Me.DmsCheckBox22.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox22.DmsDataControl = Nothing
        Me.DmsCheckBox22.enabled = True
        Me.DmsCheckBox22.FlatStyle = Nothing
        Me.DmsCheckBox22.Location = New System.Drawing.Point(295, 159)
        Me.DmsCheckBox22.Name = "DmsCheckBox22"
        Me.DmsCheckBox22.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox22.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox22.Properties.Caption = "AAP"
        Me.DmsCheckBox22.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox22.RecordName = "CISSettings"
        Me.DmsCheckBox22.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox22.Svmc = 0
        Me.DmsCheckBox22.TabIndex = 40
        Me.DmsCheckBox22.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox22.TextImageRelation = Nothing
        Me.DmsCheckBox22.UseVisualStyleBackColor = False
        Me.DmsCheckBox22.Vmc = 21
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 13
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = Nothing
        Me.DmsCheckBox5.Location = New System.Drawing.Point(20, 159)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Owners"
        Me.DmsCheckBox5.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.RecordName = "CISSettings"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 24
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 4
        '
        'DmsCheckBox21
        '
        Me.DmsCheckBox21.Amc = 13
        Me.DmsCheckBox21.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox21.DmsDataControl = Nothing
        Me.DmsCheckBox21.enabled = True
        Me.DmsCheckBox21.FlatStyle = Nothing
        Me.DmsCheckBox21.Location = New System.Drawing.Point(295, 131)
        Me.DmsCheckBox21.Name = "DmsCheckBox21"
        Me.DmsCheckBox21.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox21.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox21.Properties.Caption = "DDS"
        Me.DmsCheckBox21.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox21.RecordName = "CISSettings"
        Me.DmsCheckBox21.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox21.Svmc = 0
        Me.DmsCheckBox21.TabIndex = 39
        Me.DmsCheckBox21.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox21.TextImageRelation = Nothing
        Me.DmsCheckBox21.UseVisualStyleBackColor = False
        Me.DmsCheckBox21.Vmc = 20
        '
        'DmsCheckBox8
        '
        Me.DmsCheckBox8.Amc = 13
        Me.DmsCheckBox8.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.DmsDataControl = Nothing
        Me.DmsCheckBox8.enabled = True
        Me.DmsCheckBox8.FlatStyle = Nothing
        Me.DmsCheckBox8.Location = New System.Drawing.Point(20, 243)
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox8.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox8.Properties.Caption = "Mpg"
        Me.DmsCheckBox8.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.RecordName = "CISSettings"
        Me.DmsCheckBox8.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox8.Svmc = 0
        Me.DmsCheckBox8.TabIndex = 27
        Me.DmsCheckBox8.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox8.TextImageRelation = Nothing
        Me.DmsCheckBox8.UseVisualStyleBackColor = False
        Me.DmsCheckBox8.Vmc = 7
        '
        'DmsCheckBox20
        '
        Me.DmsCheckBox20.Amc = 13
        Me.DmsCheckBox20.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox20.DmsDataControl = Nothing
        Me.DmsCheckBox20.enabled = True
        Me.DmsCheckBox20.FlatStyle = Nothing
        Me.DmsCheckBox20.Location = New System.Drawing.Point(295, 103)
        Me.DmsCheckBox20.Name = "DmsCheckBox20"
        Me.DmsCheckBox20.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox20.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox20.Properties.Caption = "Age At Purchase"
        Me.DmsCheckBox20.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox20.RecordName = "CISSettings"
        Me.DmsCheckBox20.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox20.Svmc = 0
        Me.DmsCheckBox20.TabIndex = 38
        Me.DmsCheckBox20.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox20.TextImageRelation = Nothing
        Me.DmsCheckBox20.UseVisualStyleBackColor = False
        Me.DmsCheckBox20.Vmc = 15
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 13
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = Nothing
        Me.DmsCheckBox4.Location = New System.Drawing.Point(20, 131)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Date Of Last Service"
        Me.DmsCheckBox4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.RecordName = "CISSettings"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox4.Svmc = 1
        Me.DmsCheckBox4.TabIndex = 23
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 3
        '
        'DmsCheckBox19
        '
        Me.DmsCheckBox19.Amc = 13
        Me.DmsCheckBox19.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox19.DmsDataControl = Nothing
        Me.DmsCheckBox19.enabled = True
        Me.DmsCheckBox19.FlatStyle = Nothing
        Me.DmsCheckBox19.Location = New System.Drawing.Point(295, 75)
        Me.DmsCheckBox19.Name = "DmsCheckBox19"
        Me.DmsCheckBox19.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox19.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox19.Properties.Caption = "Aftermath"
        Me.DmsCheckBox19.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox19.RecordName = "CISSettings"
        Me.DmsCheckBox19.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox19.Svmc = 0
        Me.DmsCheckBox19.TabIndex = 37
        Me.DmsCheckBox19.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox19.TextImageRelation = Nothing
        Me.DmsCheckBox19.UseVisualStyleBackColor = False
        Me.DmsCheckBox19.Vmc = 19
        '
        'DmsCheckBox9
        '
        Me.DmsCheckBox9.Amc = 13
        Me.DmsCheckBox9.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.DmsDataControl = Nothing
        Me.DmsCheckBox9.enabled = True
        Me.DmsCheckBox9.FlatStyle = Nothing
        Me.DmsCheckBox9.Location = New System.Drawing.Point(20, 299)
        Me.DmsCheckBox9.Name = "DmsCheckBox9"
        Me.DmsCheckBox9.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox9.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox9.Properties.Caption = "Reg Keeper"
        Me.DmsCheckBox9.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.RecordName = "CISSettings"
        Me.DmsCheckBox9.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox9.Svmc = 0
        Me.DmsCheckBox9.TabIndex = 28
        Me.DmsCheckBox9.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox9.TextImageRelation = Nothing
        Me.DmsCheckBox9.UseVisualStyleBackColor = False
        Me.DmsCheckBox9.Vmc = 9
        '
        'DmsCheckBox18
        '
        Me.DmsCheckBox18.Amc = 14
        Me.DmsCheckBox18.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox18.DmsDataControl = Nothing
        Me.DmsCheckBox18.enabled = True
        Me.DmsCheckBox18.FlatStyle = Nothing
        Me.DmsCheckBox18.Location = New System.Drawing.Point(295, 47)
        Me.DmsCheckBox18.Name = "DmsCheckBox18"
        Me.DmsCheckBox18.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox18.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox18.Properties.Caption = "Change Cycle"
        Me.DmsCheckBox18.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox18.RecordName = "CISSettings"
        Me.DmsCheckBox18.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox18.Svmc = 0
        Me.DmsCheckBox18.TabIndex = 36
        Me.DmsCheckBox18.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox18.TextImageRelation = Nothing
        Me.DmsCheckBox18.UseVisualStyleBackColor = False
        Me.DmsCheckBox18.Vmc = 1
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 13
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = Nothing
        Me.DmsCheckBox3.Location = New System.Drawing.Point(20, 103)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Service Due Date"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "CISSettings"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox3.Svmc = 1
        Me.DmsCheckBox3.TabIndex = 22
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 2
        '
        'DmsCheckBox17
        '
        Me.DmsCheckBox17.Amc = 13
        Me.DmsCheckBox17.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox17.DmsDataControl = Nothing
        Me.DmsCheckBox17.enabled = True
        Me.DmsCheckBox17.FlatStyle = Nothing
        Me.DmsCheckBox17.Location = New System.Drawing.Point(295, 19)
        Me.DmsCheckBox17.Name = "DmsCheckBox17"
        Me.DmsCheckBox17.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox17.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox17.Properties.Caption = "Px Drive"
        Me.DmsCheckBox17.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox17.RecordName = "CISSettings"
        Me.DmsCheckBox17.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox17.Svmc = 0
        Me.DmsCheckBox17.TabIndex = 35
        Me.DmsCheckBox17.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox17.TextImageRelation = Nothing
        Me.DmsCheckBox17.UseVisualStyleBackColor = False
        Me.DmsCheckBox17.Vmc = 14
        '
        'DmsCheckBox10
        '
        Me.DmsCheckBox10.Amc = 13
        Me.DmsCheckBox10.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox10.DmsDataControl = Nothing
        Me.DmsCheckBox10.enabled = True
        Me.DmsCheckBox10.FlatStyle = Nothing
        Me.DmsCheckBox10.Location = New System.Drawing.Point(20, 271)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox10.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox10.Properties.Caption = "Colour"
        Me.DmsCheckBox10.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox10.RecordName = "CISSettings"
        Me.DmsCheckBox10.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox10.Svmc = 0
        Me.DmsCheckBox10.TabIndex = 29
        Me.DmsCheckBox10.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox10.TextImageRelation = Nothing
        Me.DmsCheckBox10.UseVisualStyleBackColor = False
        Me.DmsCheckBox10.Vmc = 8
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 13
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(20, 75)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "MOT Due Date"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "CISSettings"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox2.Svmc = 1
        Me.DmsCheckBox2.TabIndex = 21
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 1
        '
        'DmsCheckBox11
        '
        Me.DmsCheckBox11.Amc = 13
        Me.DmsCheckBox11.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox11.DmsDataControl = Nothing
        Me.DmsCheckBox11.enabled = True
        Me.DmsCheckBox11.FlatStyle = Nothing
        Me.DmsCheckBox11.Location = New System.Drawing.Point(20, 327)
        Me.DmsCheckBox11.Name = "DmsCheckBox11"
        Me.DmsCheckBox11.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox11.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox11.Properties.Caption = "Insurance Cover"
        Me.DmsCheckBox11.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox11.RecordName = "CISSettings"
        Me.DmsCheckBox11.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox11.Svmc = 0
        Me.DmsCheckBox11.TabIndex = 30
        Me.DmsCheckBox11.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox11.TextImageRelation = Nothing
        Me.DmsCheckBox11.UseVisualStyleBackColor = False
        Me.DmsCheckBox11.Vmc = 13
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 11
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(20, 19)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Reg Number"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "CISSettings"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 20
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 1
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox27)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox29)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox31)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox33)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox37)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox41)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox42)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox43)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox44)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox45)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox48)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox49)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox50)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox51)
        Me.XtraTabPage4.Controls.Add(Me.DmsCheckBox52)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(523, 390)
        Me.XtraTabPage4.Text = "General && Lifestyle Info"
        '
        'DmsCheckBox27
        '
        Me.DmsCheckBox27.Amc = 15
        Me.DmsCheckBox27.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox27.DmsDataControl = Nothing
        Me.DmsCheckBox27.enabled = True
        Me.DmsCheckBox27.FlatStyle = Nothing
        Me.DmsCheckBox27.Location = New System.Drawing.Point(19, 76)
        Me.DmsCheckBox27.Name = "DmsCheckBox27"
        Me.DmsCheckBox27.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox27.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox27.Properties.Caption = "Time In Job"
        Me.DmsCheckBox27.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox27.RecordName = "CISSettings"
        Me.DmsCheckBox27.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox27.Svmc = 0
        Me.DmsCheckBox27.TabIndex = 70
        Me.DmsCheckBox27.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox27.TextImageRelation = Nothing
        Me.DmsCheckBox27.UseVisualStyleBackColor = False
        Me.DmsCheckBox27.Vmc = 3
        '
        'DmsCheckBox29
        '
        Me.DmsCheckBox29.Amc = 15
        Me.DmsCheckBox29.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox29.DmsDataControl = Nothing
        Me.DmsCheckBox29.enabled = True
        Me.DmsCheckBox29.FlatStyle = Nothing
        Me.DmsCheckBox29.Location = New System.Drawing.Point(19, 19)
        Me.DmsCheckBox29.Name = "DmsCheckBox29"
        Me.DmsCheckBox29.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox29.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox29.Properties.Caption = "Job Description"
        Me.DmsCheckBox29.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox29.RecordName = "CISSettings"
        Me.DmsCheckBox29.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox29.Svmc = 0
        Me.DmsCheckBox29.TabIndex = 45
        Me.DmsCheckBox29.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox29.TextImageRelation = Nothing
        Me.DmsCheckBox29.UseVisualStyleBackColor = False
        Me.DmsCheckBox29.Vmc = 1
        '
        'DmsCheckBox31
        '
        Me.DmsCheckBox31.Amc = 16
        Me.DmsCheckBox31.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox31.DmsDataControl = Nothing
        Me.DmsCheckBox31.enabled = True
        Me.DmsCheckBox31.FlatStyle = Nothing
        Me.DmsCheckBox31.Location = New System.Drawing.Point(19, 143)
        Me.DmsCheckBox31.Name = "DmsCheckBox31"
        Me.DmsCheckBox31.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox31.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox31.Properties.Caption = "Annual Mileage"
        Me.DmsCheckBox31.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox31.RecordName = "CISSettings"
        Me.DmsCheckBox31.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox31.Svmc = 0
        Me.DmsCheckBox31.TabIndex = 51
        Me.DmsCheckBox31.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox31.TextImageRelation = Nothing
        Me.DmsCheckBox31.UseVisualStyleBackColor = False
        Me.DmsCheckBox31.Vmc = 1
        '
        'DmsCheckBox33
        '
        Me.DmsCheckBox33.Amc = 16
        Me.DmsCheckBox33.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox33.DmsDataControl = Nothing
        Me.DmsCheckBox33.enabled = True
        Me.DmsCheckBox33.FlatStyle = Nothing
        Me.DmsCheckBox33.Location = New System.Drawing.Point(19, 172)
        Me.DmsCheckBox33.Name = "DmsCheckBox33"
        Me.DmsCheckBox33.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox33.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox33.Properties.Caption = "Loads"
        Me.DmsCheckBox33.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox33.RecordName = "CISSettings"
        Me.DmsCheckBox33.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox33.Svmc = 0
        Me.DmsCheckBox33.TabIndex = 52
        Me.DmsCheckBox33.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox33.TextImageRelation = Nothing
        Me.DmsCheckBox33.UseVisualStyleBackColor = False
        Me.DmsCheckBox33.Vmc = 2
        '
        'DmsCheckBox37
        '
        Me.DmsCheckBox37.Amc = 16
        Me.DmsCheckBox37.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox37.DmsDataControl = Nothing
        Me.DmsCheckBox37.enabled = True
        Me.DmsCheckBox37.FlatStyle = Nothing
        Me.DmsCheckBox37.Location = New System.Drawing.Point(19, 203)
        Me.DmsCheckBox37.Name = "DmsCheckBox37"
        Me.DmsCheckBox37.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox37.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox37.Properties.Caption = "Usage"
        Me.DmsCheckBox37.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox37.RecordName = "CISSettings"
        Me.DmsCheckBox37.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox37.Svmc = 0
        Me.DmsCheckBox37.TabIndex = 53
        Me.DmsCheckBox37.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox37.TextImageRelation = Nothing
        Me.DmsCheckBox37.UseVisualStyleBackColor = False
        Me.DmsCheckBox37.Vmc = 3
        '
        'DmsCheckBox41
        '
        Me.DmsCheckBox41.Amc = 16
        Me.DmsCheckBox41.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox41.DmsDataControl = Nothing
        Me.DmsCheckBox41.enabled = True
        Me.DmsCheckBox41.FlatStyle = Nothing
        Me.DmsCheckBox41.Location = New System.Drawing.Point(19, 253)
        Me.DmsCheckBox41.Name = "DmsCheckBox41"
        Me.DmsCheckBox41.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox41.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox41.Properties.Caption = "Theft"
        Me.DmsCheckBox41.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox41.RecordName = "CISSettings"
        Me.DmsCheckBox41.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox41.Svmc = 0
        Me.DmsCheckBox41.TabIndex = 54
        Me.DmsCheckBox41.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox41.TextImageRelation = Nothing
        Me.DmsCheckBox41.UseVisualStyleBackColor = False
        Me.DmsCheckBox41.Vmc = 5
        '
        'DmsCheckBox42
        '
        Me.DmsCheckBox42.Amc = 17
        Me.DmsCheckBox42.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox42.DmsDataControl = Nothing
        Me.DmsCheckBox42.enabled = True
        Me.DmsCheckBox42.FlatStyle = Nothing
        Me.DmsCheckBox42.Location = New System.Drawing.Point(295, 109)
        Me.DmsCheckBox42.Name = "DmsCheckBox42"
        Me.DmsCheckBox42.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox42.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox42.Properties.Caption = "Extended Warranty Left"
        Me.DmsCheckBox42.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox42.RecordName = "CISSettings"
        Me.DmsCheckBox42.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox42.Svmc = 0
        Me.DmsCheckBox42.TabIndex = 62
        Me.DmsCheckBox42.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox42.TextImageRelation = Nothing
        Me.DmsCheckBox42.UseVisualStyleBackColor = False
        Me.DmsCheckBox42.Vmc = 2
        '
        'DmsCheckBox43
        '
        Me.DmsCheckBox43.Amc = 15
        Me.DmsCheckBox43.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox43.DmsDataControl = Nothing
        Me.DmsCheckBox43.enabled = True
        Me.DmsCheckBox43.FlatStyle = Nothing
        Me.DmsCheckBox43.Location = New System.Drawing.Point(18, 109)
        Me.DmsCheckBox43.Name = "DmsCheckBox43"
        Me.DmsCheckBox43.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox43.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox43.Properties.Caption = "Drivers And License Type"
        Me.DmsCheckBox43.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox43.RecordName = "CISSettings"
        Me.DmsCheckBox43.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox43.Svmc = 2
        Me.DmsCheckBox43.TabIndex = 48
    End Sub

End Class
