Partial Class frmMaintEnqManager
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        'DmsCheckBox43
        '
        Me.DmsCheckBox43.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox43.TextImageRelation = Nothing
        Me.DmsCheckBox43.UseVisualStyleBackColor = False
        Me.DmsCheckBox43.Vmc = 5
        '
        'DmsCheckBox44
        '
        Me.DmsCheckBox44.Amc = 17
        Me.DmsCheckBox44.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox44.DmsDataControl = Nothing
        Me.DmsCheckBox44.enabled = True
        Me.DmsCheckBox44.FlatStyle = Nothing
        Me.DmsCheckBox44.Location = New System.Drawing.Point(295, 81)
        Me.DmsCheckBox44.Name = "DmsCheckBox44"
        Me.DmsCheckBox44.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox44.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox44.Properties.Caption = "Manufacturers Warranty Left"
        Me.DmsCheckBox44.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox44.RecordName = "CISSettings"
        Me.DmsCheckBox44.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox44.Svmc = 0
        Me.DmsCheckBox44.TabIndex = 61
        Me.DmsCheckBox44.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox44.TextImageRelation = Nothing
        Me.DmsCheckBox44.UseVisualStyleBackColor = False
        Me.DmsCheckBox44.Vmc = 1
        '
        'DmsCheckBox45
        '
        Me.DmsCheckBox45.Amc = 16
        Me.DmsCheckBox45.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox45.DmsDataControl = Nothing
        Me.DmsCheckBox45.enabled = True
        Me.DmsCheckBox45.FlatStyle = Nothing
        Me.DmsCheckBox45.Location = New System.Drawing.Point(19, 228)
        Me.DmsCheckBox45.Name = "DmsCheckBox45"
        Me.DmsCheckBox45.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox45.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox45.Properties.Caption = "Accident"
        Me.DmsCheckBox45.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox45.RecordName = "CISSettings"
        Me.DmsCheckBox45.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox45.Svmc = 0
        Me.DmsCheckBox45.TabIndex = 55
        Me.DmsCheckBox45.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox45.TextImageRelation = Nothing
        Me.DmsCheckBox45.UseVisualStyleBackColor = False
        Me.DmsCheckBox45.Vmc = 4
        '
        'DmsCheckBox48
        '
        Me.DmsCheckBox48.Amc = 16
        Me.DmsCheckBox48.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox48.DmsDataControl = Nothing
        Me.DmsCheckBox48.enabled = True
        Me.DmsCheckBox48.FlatStyle = Nothing
        Me.DmsCheckBox48.Location = New System.Drawing.Point(295, 48)
        Me.DmsCheckBox48.Name = "DmsCheckBox48"
        Me.DmsCheckBox48.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox48.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox48.Properties.Caption = "Perc Usage"
        Me.DmsCheckBox48.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox48.RecordName = "CISSettings"
        Me.DmsCheckBox48.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox48.Svmc = 0
        Me.DmsCheckBox48.TabIndex = 59
        Me.DmsCheckBox48.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox48.TextImageRelation = Nothing
        Me.DmsCheckBox48.UseVisualStyleBackColor = False
        Me.DmsCheckBox48.Vmc = 10
        '
        'DmsCheckBox49
        '
        Me.DmsCheckBox49.Amc = 16
        Me.DmsCheckBox49.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox49.DmsDataControl = Nothing
        Me.DmsCheckBox49.enabled = True
        Me.DmsCheckBox49.FlatStyle = Nothing
        Me.DmsCheckBox49.Location = New System.Drawing.Point(19, 278)
        Me.DmsCheckBox49.Name = "DmsCheckBox49"
        Me.DmsCheckBox49.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox49.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox49.Properties.Caption = "Performance"
        Me.DmsCheckBox49.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox49.RecordName = "CISSettings"
        Me.DmsCheckBox49.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox49.Svmc = 0
        Me.DmsCheckBox49.TabIndex = 56
        Me.DmsCheckBox49.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox49.TextImageRelation = Nothing
        Me.DmsCheckBox49.UseVisualStyleBackColor = False
        Me.DmsCheckBox49.Vmc = 6
        '
        'DmsCheckBox50
        '
        Me.DmsCheckBox50.Amc = 16
        Me.DmsCheckBox50.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox50.DmsDataControl = Nothing
        Me.DmsCheckBox50.enabled = True
        Me.DmsCheckBox50.FlatStyle = Nothing
        Me.DmsCheckBox50.Location = New System.Drawing.Point(295, 19)
        Me.DmsCheckBox50.Name = "DmsCheckBox50"
        Me.DmsCheckBox50.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox50.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox50.Properties.Caption = "Insurace Co Name"
        Me.DmsCheckBox50.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox50.RecordName = "CISSettings"
        Me.DmsCheckBox50.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox50.Svmc = 0
        Me.DmsCheckBox50.TabIndex = 58
        Me.DmsCheckBox50.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox50.TextImageRelation = Nothing
        Me.DmsCheckBox50.UseVisualStyleBackColor = False
        Me.DmsCheckBox50.Vmc = 9
        '
        'DmsCheckBox51
        '
        Me.DmsCheckBox51.Amc = 15
        Me.DmsCheckBox51.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox51.DmsDataControl = Nothing
        Me.DmsCheckBox51.enabled = True
        Me.DmsCheckBox51.FlatStyle = Nothing
        Me.DmsCheckBox51.Location = New System.Drawing.Point(19, 47)
        Me.DmsCheckBox51.Name = "DmsCheckBox51"
        Me.DmsCheckBox51.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox51.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox51.Properties.Caption = "Company Name"
        Me.DmsCheckBox51.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox51.RecordName = "CISSettings"
        Me.DmsCheckBox51.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox51.Svmc = 0
        Me.DmsCheckBox51.TabIndex = 46
        Me.DmsCheckBox51.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox51.TextImageRelation = Nothing
        Me.DmsCheckBox51.UseVisualStyleBackColor = False
        Me.DmsCheckBox51.Vmc = 2
        '
        'DmsCheckBox52
        '
        Me.DmsCheckBox52.Amc = 16
        Me.DmsCheckBox52.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox52.DmsDataControl = Nothing
        Me.DmsCheckBox52.enabled = True
        Me.DmsCheckBox52.FlatStyle = Nothing
        Me.DmsCheckBox52.Location = New System.Drawing.Point(19, 303)
        Me.DmsCheckBox52.Name = "DmsCheckBox52"
        Me.DmsCheckBox52.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox52.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox52.Properties.Caption = "Economy"
        Me.DmsCheckBox52.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox52.RecordName = "CISSettings"
        Me.DmsCheckBox52.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox52.Svmc = 0
        Me.DmsCheckBox52.TabIndex = 57
        Me.DmsCheckBox52.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox52.TextImageRelation = Nothing
        Me.DmsCheckBox52.UseVisualStyleBackColor = False
        Me.DmsCheckBox52.Vmc = 7
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox14)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox16)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox28)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox30)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox34)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox35)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox36)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox38)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox40)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox53)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox54)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox55)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox56)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox57)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox58)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox59)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox61)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox62)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox63)
        Me.XtraTabPage5.Controls.Add(Me.DmsCheckBox64)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(523, 390)
        Me.XtraTabPage5.Text = "Funding Info"
        '
        'DmsCheckBox14
        '
        Me.DmsCheckBox14.Amc = 18
        Me.DmsCheckBox14.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox14.DmsDataControl = Nothing
        Me.DmsCheckBox14.enabled = True
        Me.DmsCheckBox14.FlatStyle = Nothing
        Me.DmsCheckBox14.Location = New System.Drawing.Point(19, 75)
        Me.DmsCheckBox14.Name = "DmsCheckBox14"
        Me.DmsCheckBox14.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox14.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox14.Properties.Caption = "Loan Amount"
        Me.DmsCheckBox14.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox14.RecordName = "CISSettings"
        Me.DmsCheckBox14.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox14.Svmc = 0
        Me.DmsCheckBox14.TabIndex = 67
        Me.DmsCheckBox14.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox14.TextImageRelation = Nothing
        Me.DmsCheckBox14.UseVisualStyleBackColor = False
        Me.DmsCheckBox14.Vmc = 6
        '
        'DmsCheckBox16
        '
        Me.DmsCheckBox16.Amc = 18
        Me.DmsCheckBox16.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox16.DmsDataControl = Nothing
        Me.DmsCheckBox16.enabled = True
        Me.DmsCheckBox16.FlatStyle = Nothing
        Me.DmsCheckBox16.Location = New System.Drawing.Point(19, 19)
        Me.DmsCheckBox16.Name = "DmsCheckBox16"
        Me.DmsCheckBox16.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox16.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox16.Properties.Caption = "Finance Company"
        Me.DmsCheckBox16.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox16.RecordName = "CISSettings"
        Me.DmsCheckBox16.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox16.Svmc = 0
        Me.DmsCheckBox16.TabIndex = 45
        Me.DmsCheckBox16.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox16.TextImageRelation = Nothing
        Me.DmsCheckBox16.UseVisualStyleBackColor = False
        Me.DmsCheckBox16.Vmc = 3
        '
        'DmsCheckBox28
        '
        Me.DmsCheckBox28.Amc = 26
        Me.DmsCheckBox28.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox28.DmsDataControl = Nothing
        Me.DmsCheckBox28.enabled = True
        Me.DmsCheckBox28.FlatStyle = Nothing
        Me.DmsCheckBox28.Location = New System.Drawing.Point(295, 190)
        Me.DmsCheckBox28.Name = "DmsCheckBox28"
        Me.DmsCheckBox28.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox28.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox28.Properties.Caption = "Notes"
        Me.DmsCheckBox28.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox28.RecordName = "CISSettings"
        Me.DmsCheckBox28.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox28.Svmc = 2
        Me.DmsCheckBox28.TabIndex = 65
        Me.DmsCheckBox28.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox28.TextImageRelation = Nothing
        Me.DmsCheckBox28.UseVisualStyleBackColor = False
        Me.DmsCheckBox28.Vmc = 1
        '
        'DmsCheckBox30
        '
        Me.DmsCheckBox30.Amc = 18
        Me.DmsCheckBox30.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox30.DmsDataControl = Nothing
        Me.DmsCheckBox30.enabled = True
        Me.DmsCheckBox30.FlatStyle = Nothing
        Me.DmsCheckBox30.Location = New System.Drawing.Point(19, 215)
        Me.DmsCheckBox30.Name = "DmsCheckBox30"
        Me.DmsCheckBox30.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox30.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox30.Properties.Caption = "Date Of Last Payment"
        Me.DmsCheckBox30.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox30.RecordName = "CISSettings"
        Me.DmsCheckBox30.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox30.Svmc = 1
        Me.DmsCheckBox30.TabIndex = 51
        Me.DmsCheckBox30.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox30.TextImageRelation = Nothing
        Me.DmsCheckBox30.UseVisualStyleBackColor = False
        Me.DmsCheckBox30.Vmc = 9
        '
        'DmsCheckBox34
        '
        Me.DmsCheckBox34.Amc = 18
        Me.DmsCheckBox34.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox34.DmsDataControl = Nothing
        Me.DmsCheckBox34.enabled = True
        Me.DmsCheckBox34.FlatStyle = Nothing
        Me.DmsCheckBox34.Location = New System.Drawing.Point(19, 243)
        Me.DmsCheckBox34.Name = "DmsCheckBox34"
        Me.DmsCheckBox34.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox34.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox34.Properties.Caption = "DD"
        Me.DmsCheckBox34.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox34.RecordName = "CISSettings"
        Me.DmsCheckBox34.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox34.Svmc = 0
        Me.DmsCheckBox34.TabIndex = 52
        Me.DmsCheckBox34.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox34.TextImageRelation = Nothing
        Me.DmsCheckBox34.UseVisualStyleBackColor = False
        Me.DmsCheckBox34.Vmc = 11
        '
        'DmsCheckBox35
        '
        Me.DmsCheckBox35.Amc = 23
        Me.DmsCheckBox35.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox35.DmsDataControl = Nothing
        Me.DmsCheckBox35.enabled = True
        Me.DmsCheckBox35.FlatStyle = Nothing
        Me.DmsCheckBox35.Location = New System.Drawing.Point(295, 159)
        Me.DmsCheckBox35.Name = "DmsCheckBox35"
        Me.DmsCheckBox35.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox35.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox35.Properties.Caption = "Stage Of Application"
        Me.DmsCheckBox35.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox35.RecordName = "CISSettings"
        Me.DmsCheckBox35.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox35.Svmc = 0
        Me.DmsCheckBox35.TabIndex = 63
        Me.DmsCheckBox35.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox35.TextImageRelation = Nothing
        Me.DmsCheckBox35.UseVisualStyleBackColor = False
        Me.DmsCheckBox35.Vmc = 1
        '
        'DmsCheckBox36
        '
        Me.DmsCheckBox36.Amc = 18
        Me.DmsCheckBox36.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox36.DmsDataControl = Nothing
        Me.DmsCheckBox36.enabled = True
        Me.DmsCheckBox36.FlatStyle = Nothing
        Me.DmsCheckBox36.Location = New System.Drawing.Point(19, 187)
        Me.DmsCheckBox36.Name = "DmsCheckBox36"
        Me.DmsCheckBox36.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox36.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox36.Properties.Caption = "No Of Payment"
        Me.DmsCheckBox36.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox36.RecordName = "CISSettings"
        Me.DmsCheckBox36.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox36.Svmc = 0
        Me.DmsCheckBox36.TabIndex = 50
        Me.DmsCheckBox36.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox36.TextImageRelation = Nothing
        Me.DmsCheckBox36.UseVisualStyleBackColor = False
        Me.DmsCheckBox36.Vmc = 17
        '
        'DmsCheckBox38
        '
        Me.DmsCheckBox38.Amc = 22
        Me.DmsCheckBox38.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox38.DmsDataControl = Nothing
        Me.DmsCheckBox38.enabled = True
        Me.DmsCheckBox38.FlatStyle = Nothing
        Me.DmsCheckBox38.Location = New System.Drawing.Point(295, 131)
        Me.DmsCheckBox38.Name = "DmsCheckBox38"
        Me.DmsCheckBox38.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox38.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox38.Properties.Caption = "If Self Funding Who With"
        Me.DmsCheckBox38.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox38.RecordName = "CISSettings"
        Me.DmsCheckBox38.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox38.Svmc = 0
        Me.DmsCheckBox38.TabIndex = 62
        Me.DmsCheckBox38.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox38.TextImageRelation = Nothing
        Me.DmsCheckBox38.UseVisualStyleBackColor = False
        Me.DmsCheckBox38.Vmc = 1
        '
        'DmsCheckBox40
        '
        Me.DmsCheckBox40.Amc = 18
        Me.DmsCheckBox40.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox40.DmsDataControl = Nothing
        Me.DmsCheckBox40.enabled = True
        Me.DmsCheckBox40.FlatStyle = Nothing
        Me.DmsCheckBox40.Location = New System.Drawing.Point(19, 271)
        Me.DmsCheckBox40.Name = "DmsCheckBox40"
        Me.DmsCheckBox40.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox40.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox40.Properties.Caption = "Cpi Monthly Amount"
        Me.DmsCheckBox40.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox40.RecordName = "CISSettings"
        Me.DmsCheckBox40.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox40.Svmc = 0
        Me.DmsCheckBox40.TabIndex = 53
        Me.DmsCheckBox40.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox40.TextImageRelation = Nothing
        Me.DmsCheckBox40.UseVisualStyleBackColor = False
        Me.DmsCheckBox40.Vmc = 12
        '
        'DmsCheckBox53
        '
        Me.DmsCheckBox53.Amc = 21
        Me.DmsCheckBox53.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox53.DmsDataControl = Nothing
        Me.DmsCheckBox53.enabled = True
        Me.DmsCheckBox53.FlatStyle = Nothing
        Me.DmsCheckBox53.Location = New System.Drawing.Point(295, 103)
        Me.DmsCheckBox53.Name = "DmsCheckBox53"
        Me.DmsCheckBox53.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox53.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox53.Properties.Caption = "Perfect Vehicle (Cash Input)"
        Me.DmsCheckBox53.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox53.RecordName = "CISSettings"
        Me.DmsCheckBox53.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox53.Svmc = 0
        Me.DmsCheckBox53.TabIndex = 61
        Me.DmsCheckBox53.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox53.TextImageRelation = Nothing
        Me.DmsCheckBox53.UseVisualStyleBackColor = False
        Me.DmsCheckBox53.Vmc = 3
        '
        'DmsCheckBox54
        '
        Me.DmsCheckBox54.Amc = 18
        Me.DmsCheckBox54.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox54.DmsDataControl = Nothing
        Me.DmsCheckBox54.enabled = True
        Me.DmsCheckBox54.FlatStyle = Nothing
        Me.DmsCheckBox54.Location = New System.Drawing.Point(19, 159)
        Me.DmsCheckBox54.Name = "DmsCheckBox54"
        Me.DmsCheckBox54.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox54.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox54.Properties.Caption = "Repayments Amount"
        Me.DmsCheckBox54.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox54.RecordName = "CISSettings"
        Me.DmsCheckBox54.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox54.Svmc = 0
        Me.DmsCheckBox54.TabIndex = 49
        Me.DmsCheckBox54.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox54.TextImageRelation = Nothing
        Me.DmsCheckBox54.UseVisualStyleBackColor = False
        Me.DmsCheckBox54.Vmc = 16
        '
        'DmsCheckBox55
        '
        Me.DmsCheckBox55.Amc = 21
        Me.DmsCheckBox55.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox55.DmsDataControl = Nothing
        Me.DmsCheckBox55.enabled = True
        Me.DmsCheckBox55.FlatStyle = Nothing
        Me.DmsCheckBox55.Location = New System.Drawing.Point(295, 75)
        Me.DmsCheckBox55.Name = "DmsCheckBox55"
        Me.DmsCheckBox55.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox55.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox55.Properties.Caption = "Max Cash Input"
        Me.DmsCheckBox55.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox55.RecordName = "CISSettings"
        Me.DmsCheckBox55.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox55.Svmc = 0
        Me.DmsCheckBox55.TabIndex = 60
        Me.DmsCheckBox55.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox55.TextImageRelation = Nothing
        Me.DmsCheckBox55.UseVisualStyleBackColor = False
        Me.DmsCheckBox55.Vmc = 2
        '
        'DmsCheckBox56
        '
        Me.DmsCheckBox56.Amc = 18
        Me.DmsCheckBox56.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox56.DmsDataControl = Nothing
        Me.DmsCheckBox56.enabled = True
        Me.DmsCheckBox56.FlatStyle = Nothing
        Me.DmsCheckBox56.Location = New System.Drawing.Point(19, 303)
        Me.DmsCheckBox56.Name = "DmsCheckBox56"
        Me.DmsCheckBox56.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox56.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox56.Properties.Caption = "Settlement Amount"
        Me.DmsCheckBox56.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox56.RecordName = "CISSettings"
        Me.DmsCheckBox56.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox56.Svmc = 0
        Me.DmsCheckBox56.TabIndex = 54
        Me.DmsCheckBox56.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox56.TextImageRelation = Nothing
        Me.DmsCheckBox56.UseVisualStyleBackColor = False
        Me.DmsCheckBox56.Vmc = 15
        '
        'DmsCheckBox57
        '
        Me.DmsCheckBox57.Amc = 21
        Me.DmsCheckBox57.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox57.DmsDataControl = Nothing
        Me.DmsCheckBox57.enabled = True
        Me.DmsCheckBox57.FlatStyle = Nothing
        Me.DmsCheckBox57.Location = New System.Drawing.Point(295, 47)
        Me.DmsCheckBox57.Name = "DmsCheckBox57"
        Me.DmsCheckBox57.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox57.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox57.Properties.Caption = "Cash Input"
        Me.DmsCheckBox57.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox57.RecordName = "CISSettings"
        Me.DmsCheckBox57.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox57.Svmc = 0
        Me.DmsCheckBox57.TabIndex = 59
        Me.DmsCheckBox57.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox57.TextImageRelation = Nothing
        Me.DmsCheckBox57.UseVisualStyleBackColor = False
        Me.DmsCheckBox57.Vmc = 1
        '
        'DmsCheckBox58
        '
        Me.DmsCheckBox58.Amc = 18
        Me.DmsCheckBox58.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox58.DmsDataControl = Nothing
        Me.DmsCheckBox58.enabled = True
        Me.DmsCheckBox58.FlatStyle = Nothing
        Me.DmsCheckBox58.Location = New System.Drawing.Point(19, 131)
        Me.DmsCheckBox58.Name = "DmsCheckBox58"
        Me.DmsCheckBox58.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox58.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox58.Properties.Caption = "How Many Paid"
        Me.DmsCheckBox58.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox58.RecordName = "CISSettings"
        Me.DmsCheckBox58.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox58.Svmc = 0
        Me.DmsCheckBox58.TabIndex = 48
        Me.DmsCheckBox58.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox58.TextImageRelation = Nothing
        Me.DmsCheckBox58.UseVisualStyleBackColor = False
        Me.DmsCheckBox58.Vmc = 8
        '
        'DmsCheckBox59
        '
        Me.DmsCheckBox59.Amc = 20
        Me.DmsCheckBox59.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox59.DmsDataControl = Nothing
        Me.DmsCheckBox59.enabled = True
        Me.DmsCheckBox59.FlatStyle = Nothing
        Me.DmsCheckBox59.Location = New System.Drawing.Point(295, 19)
        Me.DmsCheckBox59.Name = "DmsCheckBox59"
        Me.DmsCheckBox59.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox59.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox59.Properties.Caption = "Perfect Vehicle"
        Me.DmsCheckBox59.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox59.RecordName = "CISSettings"
        Me.DmsCheckBox59.Size = New System.Drawing.Size(169, 20)
        Me.DmsCheckBox59.Svmc = 0
        Me.DmsCheckBox59.TabIndex = 58
        Me.DmsCheckBox59.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox59.TextImageRelation = Nothing
        Me.DmsCheckBox59.UseVisualStyleBackColor = False
        Me.DmsCheckBox59.Vmc = 3
        '
        'DmsCheckBox61
        '
        Me.DmsCheckBox61.Amc = 18
        Me.DmsCheckBox61.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox61.DmsDataControl = Nothing
        Me.DmsCheckBox61.enabled = True
        Me.DmsCheckBox61.FlatStyle = Nothing
        Me.DmsCheckBox61.Location = New System.Drawing.Point(19, 103)
        Me.DmsCheckBox61.Name = "DmsCheckBox61"
        Me.DmsCheckBox61.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox61.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox61.Properties.Caption = "Term Of Loan"
        Me.DmsCheckBox61.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox61.RecordName = "CISSettings"
        Me.DmsCheckBox61.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox61.Svmc = 0
        Me.DmsCheckBox61.TabIndex = 47
        Me.DmsCheckBox61.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox61.TextImageRelation = Nothing
        Me.DmsCheckBox61.UseVisualStyleBackColor = False
        Me.DmsCheckBox61.Vmc = 7
        '
        'DmsCheckBox62
        '
        Me.DmsCheckBox62.Amc = 20
        Me.DmsCheckBox62.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox62.DmsDataControl = Nothing
        Me.DmsCheckBox62.enabled = True
        Me.DmsCheckBox62.FlatStyle = Nothing
        Me.DmsCheckBox62.Location = New System.Drawing.Point(19, 331)
        Me.DmsCheckBox62.Name = "DmsCheckBox62"
        Me.DmsCheckBox62.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox62.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox62.Properties.Caption = "Weekly Budget"
        Me.DmsCheckBox62.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox62.RecordName = "CISSettings"
        Me.DmsCheckBox62.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox62.Svmc = 0
        Me.DmsCheckBox62.TabIndex = 56
        Me.DmsCheckBox62.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox62.TextImageRelation = Nothing
        Me.DmsCheckBox62.UseVisualStyleBackColor = False
        Me.DmsCheckBox62.Vmc = 1
        '
        'DmsCheckBox63
        '
        Me.DmsCheckBox63.Amc = 18
        Me.DmsCheckBox63.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox63.DmsDataControl = Nothing
        Me.DmsCheckBox63.enabled = True
        Me.DmsCheckBox63.FlatStyle = Nothing
        Me.DmsCheckBox63.Location = New System.Drawing.Point(19, 47)
        Me.DmsCheckBox63.Name = "DmsCheckBox63"
        Me.DmsCheckBox63.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox63.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox63.Properties.Caption = "Reason For This Type Loan"
        Me.DmsCheckBox63.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox63.RecordName = "CISSettings"
        Me.DmsCheckBox63.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox63.Svmc = 0
        Me.DmsCheckBox63.TabIndex = 46
        Me.DmsCheckBox63.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox63.TextImageRelation = Nothing
        Me.DmsCheckBox63.UseVisualStyleBackColor = False
        Me.DmsCheckBox63.Vmc = 14
        '
        'DmsCheckBox64
        '
        Me.DmsCheckBox64.Amc = 20
        Me.DmsCheckBox64.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox64.DmsDataControl = Nothing
        Me.DmsCheckBox64.enabled = True
        Me.DmsCheckBox64.FlatStyle = Nothing
        Me.DmsCheckBox64.Location = New System.Drawing.Point(19, 359)
        Me.DmsCheckBox64.Name = "DmsCheckBox64"
        Me.DmsCheckBox64.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox64.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox64.Properties.Caption = "Max Weekly Budget"
        Me.DmsCheckBox64.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox64.RecordName = "CISSettings"
        Me.DmsCheckBox64.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox64.Svmc = 0
        Me.DmsCheckBox64.TabIndex = 57
        Me.DmsCheckBox64.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox64.TextImageRelation = Nothing
        Me.DmsCheckBox64.UseVisualStyleBackColor = False
        Me.DmsCheckBox64.Vmc = 2
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.DmsCheckBox15)
        Me.XtraTabPage6.Controls.Add(Me.DmsCheckBox65)
        Me.XtraTabPage6.Controls.Add(Me.DmsCheckBox67)
        Me.XtraTabPage6.Controls.Add(Me.DmsCheckBox69)
        Me.XtraTabPage6.Controls.Add(Me.DmsCheckBox71)
        Me.XtraTabPage6.Controls.Add(Me.DmsCheckBox79)
        Me.XtraTabPage6.Controls.Add(Me.DmsCheckBox82)
        Me.XtraTabPage6.Controls.Add(Me.DmsCheckBox84)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(523, 390)
        Me.XtraTabPage6.Text = "Personal"
        '
        'DmsCheckBox15
        '
        Me.DmsCheckBox15.Amc = 8
        Me.DmsCheckBox15.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox15.DmsDataControl = Nothing
        Me.DmsCheckBox15.enabled = True
        Me.DmsCheckBox15.FlatStyle = Nothing
        Me.DmsCheckBox15.Location = New System.Drawing.Point(19, 75)
        Me.DmsCheckBox15.Name = "DmsCheckBox15"
        Me.DmsCheckBox15.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox15.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox15.Properties.Caption = "Mobile No"
        Me.DmsCheckBox15.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox15.RecordName = "CISSettings"
        Me.DmsCheckBox15.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox15.Svmc = 0
        Me.DmsCheckBox15.TabIndex = 89
        Me.DmsCheckBox15.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox15.TextImageRelation = Nothing
        Me.DmsCheckBox15.UseVisualStyleBackColor = False
        Me.DmsCheckBox15.Vmc = 4
        '
        'DmsCheckBox65
        '
        Me.DmsCheckBox65.Amc = 8
        Me.DmsCheckBox65.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox65.DmsDataControl = Nothing
        Me.DmsCheckBox65.enabled = True
        Me.DmsCheckBox65.FlatStyle = Nothing
        Me.DmsCheckBox65.Location = New System.Drawing.Point(19, 19)
        Me.DmsCheckBox65.Name = "DmsCheckBox65"
        Me.DmsCheckBox65.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox65.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox65.Properties.Caption = "DOB"
        Me.DmsCheckBox65.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox65.RecordName = "CISSettings"
        Me.DmsCheckBox65.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox65.Svmc = 1
        Me.DmsCheckBox65.TabIndex = 68
        Me.DmsCheckBox65.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox65.TextImageRelation = Nothing
        Me.DmsCheckBox65.UseVisualStyleBackColor = False
        Me.DmsCheckBox65.Vmc = 2
        '
        'DmsCheckBox67
        '
        Me.DmsCheckBox67.Amc = 8
        Me.DmsCheckBox67.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox67.DmsDataControl = Nothing
        Me.DmsCheckBox67.enabled = True
        Me.DmsCheckBox67.FlatStyle = Nothing
        Me.DmsCheckBox67.Location = New System.Drawing.Point(19, 191)
        Me.DmsCheckBox67.Name = "DmsCheckBox67"
        Me.DmsCheckBox67.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox67.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox67.Properties.Caption = "Pets"
        Me.DmsCheckBox67.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox67.RecordName = "CISSettings"
        Me.DmsCheckBox67.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox67.Svmc = 0
        Me.DmsCheckBox67.TabIndex = 74
        Me.DmsCheckBox67.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox67.TextImageRelation = Nothing
        Me.DmsCheckBox67.UseVisualStyleBackColor = False
        Me.DmsCheckBox67.Vmc = 10
        '
        'DmsCheckBox69
        '
        Me.DmsCheckBox69.Amc = 8
        Me.DmsCheckBox69.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox69.DmsDataControl = Nothing
        Me.DmsCheckBox69.enabled = True
        Me.DmsCheckBox69.FlatStyle = Nothing
        Me.DmsCheckBox69.Location = New System.Drawing.Point(19, 219)
        Me.DmsCheckBox69.Name = "DmsCheckBox69"
        Me.DmsCheckBox69.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox69.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox69.Properties.Caption = "Hobbies"
        Me.DmsCheckBox69.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox69.RecordName = "CISSettings"
        Me.DmsCheckBox69.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox69.Svmc = 0
        Me.DmsCheckBox69.TabIndex = 75
        Me.DmsCheckBox69.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox69.TextImageRelation = Nothing
        Me.DmsCheckBox69.UseVisualStyleBackColor = False
        Me.DmsCheckBox69.Vmc = 11
        '
        'DmsCheckBox71
        '
        Me.DmsCheckBox71.Amc = 8
        Me.DmsCheckBox71.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox71.DmsDataControl = Nothing
        Me.DmsCheckBox71.enabled = True
        Me.DmsCheckBox71.FlatStyle = Nothing
        Me.DmsCheckBox71.Location = New System.Drawing.Point(19, 163)
        Me.DmsCheckBox71.Name = "DmsCheckBox71"
        Me.DmsCheckBox71.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox71.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox71.Properties.Caption = "Kids"
        Me.DmsCheckBox71.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox71.RecordName = "CISSettings"
        Me.DmsCheckBox71.Size = New System.Drawing.Size(162, 20)
        Me.DmsCheckBox71.Svmc = 0
        Me.DmsCheckBox71.TabIndex = 73
        Me.DmsCheckBox71.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox71.TextImageRelation = Nothing
        Me.DmsCheckBox71.UseVisualStyleBackColor = False
        Me.DmsCheckBox71.Vmc = 9
        '
        'DmsCheckBox79
        '
        Me.DmsCheckBox79.Amc = 9
        Me.DmsCheckBox79.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox79.DmsDataControl = Nothing
        Me.DmsCheckBox79.enabled = True
        Me.DmsCheckBox79.FlatStyle = Nothing
        Me.DmsCheckBox79.Location = New System.Drawing.Point(19, 131)
        Me.DmsCheckBox79.Name = "DmsCheckBox79"

    End Sub

End Class
