Partial Public Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(461, 162)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.RecordName = "FordWarrData"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(55, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 35
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.smlString
        Me.DmsTextBox17.Vmc = 0
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.Amc = 106
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.Enabled = False
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(461, 130)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.RecordName = "FordWarrData"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(97, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 34
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.smlString
        Me.DmsTextBox16.Vmc = 0
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 105
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.Enabled = False
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(461, 100)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "FordWarrData"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 33
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.smlDate
        Me.DmsTextBox15.Vmc = 0
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 104
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.Enabled = False
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(461, 70)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "FordWarrData"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 32
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.smlString
        Me.DmsTextBox14.Vmc = 0
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 100
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.Enabled = False
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(461, 40)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "FordWarrData"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 31
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.smlString
        Me.DmsTextBox13.Vmc = 0
        '
        'DmsLabel10
        '
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(336, 227)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(52, 13)
        Me.DmsLabel10.TabIndex = 30
        Me.DmsLabel10.Text = "Exceptions"
        Me.DmsLabel10.TextAlign = Nothing
        '
        'DmsLabel9
        '
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(336, 162)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(59, 13)
        Me.DmsLabel9.TabIndex = 29
        Me.DmsLabel9.Text = "Status Code"
        Me.DmsLabel9.TextAlign = Nothing
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(336, 130)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(87, 13)
        Me.DmsLabel8.TabIndex = 28
        Me.DmsLabel8.Text = "Status Description"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsLabel7
        '
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(336, 100)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(109, 13)
        Me.DmsLabel7.TabIndex = 27
        Me.DmsLabel7.Text = "Scheduled Delete Date"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(336, 70)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(112, 13)
        Me.DmsLabel6.TabIndex = 26
        Me.DmsLabel6.Text = "Claim Processing Period"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(336, 40)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(95, 13)
        Me.DmsLabel5.TabIndex = 25
        Me.DmsLabel5.Text = "Date Claim Updated"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(336, 12)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(59, 13)
        Me.DmsLabel4.TabIndex = 24
        Me.DmsLabel4.Text = "Claim Status"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(8, 12)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(48, 13)
        Me.DmsLabel3.TabIndex = 23
        Me.DmsLabel3.Text = "Submitted"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(8, 318)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(31, 13)
        Me.DmsLabel2.TabIndex = 22
        Me.DmsLabel2.Text = "Status"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 5
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(120, 318)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "FordWarrData"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(180, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 5
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.smlString
        Me.DmsTextBox12.Vmc = 0
        '
        'TotalMiscTextBox
        '
        Me.TotalMiscTextBox.Amc = 66
        Me.TotalMiscTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalMiscTextBox.Appearance.Options.UseFont = True
        Me.TotalMiscTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TotalMiscTextBox.DmsDataControl = Nothing
        Me.TotalMiscTextBox.Enabled = False
        Me.TotalMiscTextBox.IsModified = False
        Me.TotalMiscTextBox.IsSage = False
        Me.TotalMiscTextBox.Location = New System.Drawing.Point(120, 100)
        Me.TotalMiscTextBox.MultiLine = False
        Me.TotalMiscTextBox.MultiLineSeperator = "ü"
        Me.TotalMiscTextBox.Name = "TotalMiscTextBox"
        Me.TotalMiscTextBox.Password = False
        Me.TotalMiscTextBox.RecordName = "FordWarrData"
        Me.TotalMiscTextBox.SelectionStart = 0
        Me.TotalMiscTextBox.Size = New System.Drawing.Size(80, 24)
        Me.TotalMiscTextBox.Svmc = 0
        Me.TotalMiscTextBox.TabIndex = 3
        Me.TotalMiscTextBox.Type = DorleVo.DmsTextBox.DataType.smlDate
        Me.TotalMiscTextBox.Vmc = 0
        '
        'TotalMiscLabel
        '
        Me.TotalMiscLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalMiscLabel.ImageAlign = Nothing
        Me.TotalMiscLabel.Location = New System.Drawing.Point(8, 100)
        Me.TotalMiscLabel.Name = "TotalMiscLabel"
        Me.TotalMiscLabel.Size = New System.Drawing.Size(92, 13)
        Me.TotalMiscLabel.TabIndex = 20
        Me.TotalMiscLabel.Text = "Total Miscellaneous"
        Me.TotalMiscLabel.TextAlign = Nothing
        '
        'TotalClaimTextBox
        '
        Me.TotalClaimTextBox.Amc = 67
        Me.TotalClaimTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalClaimTextBox.Appearance.Options.UseFont = True
        Me.TotalClaimTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TotalClaimTextBox.DmsDataControl = Nothing
        Me.TotalClaimTextBox.Enabled = False
        Me.TotalClaimTextBox.IsModified = False
        Me.TotalClaimTextBox.IsSage = False
        Me.TotalClaimTextBox.Location = New System.Drawing.Point(120, 130)
        Me.TotalClaimTextBox.MultiLine = False
        Me.TotalClaimTextBox.MultiLineSeperator = "ü"
        Me.TotalClaimTextBox.Name = "TotalClaimTextBox"
        Me.TotalClaimTextBox.Password = False
        Me.TotalClaimTextBox.RecordName = "FordWarrData"
        Me.TotalClaimTextBox.SelectionStart = 0
        Me.TotalClaimTextBox.Size = New System.Drawing.Size(80, 24)
        Me.TotalClaimTextBox.Svmc = 0
        Me.TotalClaimTextBox.TabIndex = 4
        Me.TotalClaimTextBox.Type = DorleVo.DmsTextBox.DataType.smlDate
        Me.TotalClaimTextBox.Vmc = 0
        '
        'TotalPartsTextBox
        '
        Me.TotalPartsTextBox.Amc = 64
        Me.TotalPartsTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPartsTextBox.Appearance.Options.UseFont = True
        Me.TotalPartsTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TotalPartsTextBox.DmsDataControl = Nothing
        Me.TotalPartsTextBox.Enabled = False
        Me.TotalPartsTextBox.IsModified = False
        Me.TotalPartsTextBox.IsSage = False
        Me.TotalPartsTextBox.Location = New System.Drawing.Point(120, 70)
        Me.TotalPartsTextBox.MultiLine = False
        Me.TotalPartsTextBox.MultiLineSeperator = "ü"
        Me.TotalPartsTextBox.Name = "TotalPartsTextBox"
        Me.TotalPartsTextBox.Password = False
        Me.TotalPartsTextBox.RecordName = "FordWarrData"
        Me.TotalPartsTextBox.SelectionStart = 0
        Me.TotalPartsTextBox.Size = New System.Drawing.Size(80, 24)
        Me.TotalPartsTextBox.Svmc = 0
        Me.TotalPartsTextBox.TabIndex = 2
        Me.TotalPartsTextBox.Type = DorleVo.DmsTextBox.DataType.smlDate
        Me.TotalPartsTextBox.Vmc = 0
        '
        'TotalLabourTextBox
        '
        Me.TotalLabourTextBox.Amc = 62
        Me.TotalLabourTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabourTextBox.Appearance.Options.UseFont = True
        Me.TotalLabourTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TotalLabourTextBox.DmsDataControl = Nothing
        Me.TotalLabourTextBox.Enabled = False
        Me.TotalLabourTextBox.IsModified = False
        Me.TotalLabourTextBox.IsSage = False
        Me.TotalLabourTextBox.Location = New System.Drawing.Point(120, 40)
        Me.TotalLabourTextBox.MultiLine = False
        Me.TotalLabourTextBox.MultiLineSeperator = "ü"
        Me.TotalLabourTextBox.Name = "TotalLabourTextBox"
        Me.TotalLabourTextBox.Password = False
        Me.TotalLabourTextBox.RecordName = "FordWarrData"
        Me.TotalLabourTextBox.SelectionStart = 0
        Me.TotalLabourTextBox.Size = New System.Drawing.Size(80, 24)
        Me.TotalLabourTextBox.Svmc = 0
        Me.TotalLabourTextBox.TabIndex = 1
        Me.TotalLabourTextBox.Type = DorleVo.DmsTextBox.DataType.smlDate
        Me.TotalLabourTextBox.Vmc = 0
        '
        'tabSubmission
        '
        Me.tabSubmission.Controls.Add(Me.DmsTextBox33)
        Me.tabSubmission.Controls.Add(Me.DmsTextBox32)
        Me.tabSubmission.Controls.Add(Me.DmsTextBox31)
        Me.tabSubmission.Controls.Add(Me.DmsTextBox26)
        Me.tabSubmission.Controls.Add(Me.DmsTextBox30)
        Me.tabSubmission.Controls.Add(Me.DmsLabel21)
        Me.tabSubmission.Controls.Add(Me.DmsTextBox29)
        Me.tabSubmission.Controls.Add(Me.DmsLabel20)
        Me.tabSubmission.Controls.Add(Me.DmsLabel19)
        Me.tabSubmission.Controls.Add(Me.DmsLabel18)
        Me.tabSubmission.Controls.Add(Me.DmsLabel17)
        Me.tabSubmission.Controls.Add(Me.DmsLabel16)
        Me.tabSubmission.Controls.Add(Me.DmsLabel15)
        Me.tabSubmission.Controls.Add(Me.DmsLabel14)
        Me.tabSubmission.Controls.Add(Me.DmsTextBox28)
        Me.tabSubmission.Controls.Add(Me.DmsTextBox27)
        Me.tabSubmission.Controls.Add(Me.DmsTextBox25)
        Me.tabSubmission.Controls.Add(Me.DmsTextBox24)
        Me.tabSubmission.Controls.Add(Me.DmsTextBox23)
        Me.tabSubmission.Controls.Add(Me.DmsTextBox11)
        Me.tabSubmission.Controls.Add(Me.DmsLabel13)
        Me.tabSubmission.Controls.Add(Me.DmsLabel12)
        Me.tabSubmission.Controls.Add(Me.DmsTextBox10)
        Me.tabSubmission.Name = "tabSubmission"
        Me.tabSubmission.Size = New System.Drawing.Size(754, 445)
        Me.tabSubmission.Text = "Reconcile"
        '
        'DmsTextBox33
        '
        Me.DmsTextBox33.Amc = 72
        Me.DmsTextBox33.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox33.Appearance.Options.UseFont = True
        Me.DmsTextBox33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox33.DmsDataControl = Nothing
        Me.DmsTextBox33.Enabled = False
        Me.DmsTextBox33.IsModified = False
        Me.DmsTextBox33.IsSage = False
        Me.DmsTextBox33.Location = New System.Drawing.Point(287, 194)
        Me.DmsTextBox33.MultiLine = False
        Me.DmsTextBox33.MultiLineSeperator = "ü"
        Me.DmsTextBox33.Name = "DmsTextBox33"
        Me.DmsTextBox33.Password = False
        Me.DmsTextBox33.RecordName = "FordWarrData"
        Me.DmsTextBox33.SelectionStart = 0
        Me.DmsTextBox33.Size = New System.Drawing.Size(107, 21)
        Me.DmsTextBox33.Svmc = 2
        Me.DmsTextBox33.TabIndex = 55
        Me.DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.smlDate
        Me.DmsTextBox33.Vmc = 1
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.Amc = 73
        Me.DmsTextBox32.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox32.Appearance.Options.UseFont = True
        Me.DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.Enabled = False
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(135, 194)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.RecordName = "FordWarrData"
        Me.DmsTextBox32.SelectionStart = 0
        Me.DmsTextBox32.Size = New System.Drawing.Size(107, 21)
        Me.DmsTextBox32.Svmc = 2
        Me.DmsTextBox32.TabIndex = 54
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.smlString
        Me.DmsTextBox32.Vmc = 1
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.Amc = 72
        Me.DmsTextBox31.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox31.Appearance.Options.UseFont = True
        Me.DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox31.DmsDataControl = Nothing
        Me.DmsTextBox31.Enabled = False
        Me.DmsTextBox31.IsModified = False
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(287, 167)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.RecordName = "FordWarrData"
        Me.DmsTextBox31.SelectionStart = 0
        Me.DmsTextBox31.Size = New System.Drawing.Size(107, 21)
        Me.DmsTextBox31.Svmc = 1
        Me.DmsTextBox31.TabIndex = 53
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.smlDate
        Me.DmsTextBox31.Vmc = 1
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.Amc = 73
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.Enabled = False
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(135, 167)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.RecordName = "FordWarrData"
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(107, 21)
        Me.DmsTextBox26.Svmc = 1
        Me.DmsTextBox26.TabIndex = 52
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.smlString
        Me.DmsTextBox26.Vmc = 1
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.Amc = 84
        Me.DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox30.Appearance.Options.UseFont = True
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.Enabled = False
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(135, 322)
        Me.DmsTextBox30.MultiLine = True
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.RecordName = "FordWarrData"
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(259, 45)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 51
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.smlString
        Me.DmsTextBox30.Vmc = 0
        '
        'DmsLabel21
        '
        Me.DmsLabel21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel21.ImageAlign = Nothing
        Me.DmsLabel21.Location = New System.Drawing.Point(15, 322)
        Me.DmsLabel21.Name = "DmsLabel21"
        Me.DmsLabel21.Size = New System.Drawing.Size(82, 13)
        Me.DmsLabel21.TabIndex = 50
        Me.DmsLabel21.Text = "Exception Details"
        Me.DmsLabel21.TextAlign = Nothing
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.Amc = 89
        Me.DmsTextBox29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.Appearance.Options.UseFont = True
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.Enabled = False
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(135, 292)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.RecordName = "FordWarrData"
        Me.DmsTextBox29.SelectionStart = 0
        Me.DmsTextBox29.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 49
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.smlString
        Me.DmsTextBox29.Vmc = 0
        '
        'DmsLabel20
        '
        Me.DmsLabel20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel20.ImageAlign = Nothing
        Me.DmsLabel20.Location = New System.Drawing.Point(15, 292)
        Me.DmsLabel20.Name = "DmsLabel20"
        Me.DmsLabel20.Size = New System.Drawing.Size(87, 13)
        Me.DmsLabel20.TabIndex = 48
        Me.DmsLabel20.Text = "Claim Status Code"
        Me.DmsLabel20.TextAlign = Nothing
        '
        'DmsLabel19
        '
        Me.DmsLabel19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel19.ImageAlign = Nothing
        Me.DmsLabel19.Location = New System.Drawing.Point(15, 262)
        Me.DmsLabel19.Name = "DmsLabel19"
        Me.DmsLabel19.Size = New System.Drawing.Size(94, 13)
        Me.DmsLabel19.TabIndex = 47
        Me.DmsLabel19.Text = "Deductable Amount"
        Me.DmsLabel19.TextAlign = Nothing
        '
        'DmsLabel18
        '
        Me.DmsLabel18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel18.ImageAlign = Nothing
        Me.DmsLabel18.Location = New System.Drawing.Point(15, 232)
        Me.DmsLabel18.Name = "DmsLabel18"
        Me.DmsLabel18.Size = New System.Drawing.Size(81, 13)
        Me.DmsLabel18.TabIndex = 46
        Me.DmsLabel18.Text = "Deductable Type"
        Me.DmsLabel18.TextAlign = Nothing
        '
        'DmsLabel17
        '
        Me.DmsLabel17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel17.ImageAlign = Nothing
        Me.DmsLabel17.Location = New System.Drawing.Point(15, 167)
        Me.DmsLabel17.Name = "DmsLabel17"
        Me.DmsLabel17.Size = New System.Drawing.Size(16, 13)
        Me.DmsLabel17.TabIndex = 45
        Me.DmsLabel17.Text = "Vat"
        Me.DmsLabel17.TextAlign = Nothing
        '
        'DmsLabel16
        '
        Me.DmsLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel16.ImageAlign = Nothing
        Me.DmsLabel16.Location = New System.Drawing.Point(15, 137)
        Me.DmsLabel16.Name = "DmsLabel16"
        Me.DmsLabel16.Size = New System.Drawing.Size(60, 13)
        Me.DmsLabel16.TabIndex = 44
        Me.DmsLabel16.Text = "Misc Amount"
        Me.DmsLabel16.TextAlign = Nothing
        '
        'DmsLabel15
        '
        Me.DmsLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel15.ImageAlign = Nothing
        Me.DmsLabel15.Location = New System.Drawing.Point(15, 108)
        Me.DmsLabel15.Name = "DmsLabel15"
        Me.DmsLabel15.Size = New System.Drawing.Size(65, 13)
        Me.DmsLabel15.TabIndex = 43
        Me.DmsLabel15.Text = "Parts Amount"
        Me.DmsLabel15.TextAlign = Nothing
        '
        'DmsLabel14
        '
        Me.DmsLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel14.ImageAlign = Nothing
        Me.DmsLabel14.Location = New System.Drawing.Point(15, 78)
        Me.DmsLabel14.Name = "DmsLabel14"
        Me.DmsLabel14.Size = New System.Drawing.Size(73, 13)
        Me.DmsLabel14.TabIndex = 42
        Me.DmsLabel14.Text = "Labour Amount"
        Me.DmsLabel14.TextAlign = Nothing
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.Amc = 87
        Me.DmsTextBox28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.Appearance.Options.UseFont = True
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.Enabled = False
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(135, 262)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.RecordName = "FordWarrData"
        Me.DmsTextBox28.SelectionStart = 0
        Me.DmsTextBox28.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 41
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.smlDate
        Me.DmsTextBox28.Vmc = 0
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.Amc = 86
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.Enabled = False
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(135, 232)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.RecordName = "FordWarrData"
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 40
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.smlString
        Me.DmsTextBox27.Vmc = 0
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.Amc = 75
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.Enabled = False
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(135, 137)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.RecordName = "FordWarrData"
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 38
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.smlDate
        Me.DmsTextBox25.Vmc = 3
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.Amc = 75
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.Enabled = False
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(135, 108)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.RecordName = "FordWarrData"
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 37
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.smlDate
        Me.DmsTextBox24.Vmc = 2
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.Amc = 75
        Me.DmsTextBox23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Appearance.Options.UseFont = True
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.Enabled = False
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(135, 78)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.RecordName = "FordWarrData"
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 36
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.smlDate
        Me.DmsTextBox23.Vmc = 1
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 74
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.Enabled = False
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(135, 18)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "FordWarrData"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 35
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.DateDoubleString
        Me.DmsTextBox11.Vmc = 0
        '
        'DmsLabel13
        '
        Me.DmsLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel13.ImageAlign = Nothing
        Me.DmsLabel13.Location = New System.Drawing.Point(15, 18)
        Me.DmsLabel13.Name = "DmsLabel13"
        Me.DmsLabel13.Size = New System.Drawing.Size(75, 13)
        Me.DmsLabel13.TabIndex = 34
        Me.DmsLabel13.Text = "Processed Date"
        Me.DmsLabel13.TextAlign = Nothing
        '
        'DmsLabel12
        '
        Me.DmsLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel12.ImageAlign = Nothing
        Me.DmsLabel12.Location = New System.Drawing.Point(15, 48)
        Me.DmsLabel12.Name = "DmsLabel12"
        Me.DmsLabel12.Size = New System.Drawing.Size(87, 13)
        Me.DmsLabel12.TabIndex = 33
        Me.DmsLabel12.Text = "Approved Amount"
        Me.DmsLabel12.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 70
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.Enabled = False
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(135, 48)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "FordWarrData"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 32
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.smlDate
        Me.DmsTextBox10.Vmc = 0
        '
        'tabPayments
        '
        Me.tabPayments.Controls.Add(Me.rptPayments)
        Me.tabPayments.Name = "tabPayments"
        Me.tabPayments.Size = New System.Drawing.Size(754, 445)
        Me.tabPayments.Text = "Payments"
        '
        'rptPayments
        '
        Me.rptPayments.AllowColumnMove = False
        Me.rptPayments.AllowSort = False
        Me.rptPayments.AllowUpdate = False
        Me.rptPayments.AllowUpdateOnBlur = False
        Me.rptPayments.AlternatingRows = False
        Me.rptPayments.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptPayments.Appearance.Options.UseFont = True
        Me.rptPayments.AutoFilter = True
        Me.rptPayments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptPayments.CaptionHeight = 17
        Me.rptPayments.CollapseColor = System.Drawing.Color.Black
        Me.rptPayments.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptPayments.DataMember = ""
        Me.rptPayments.DataSource = Nothing
        Me.rptPayments.DataView = Nothing
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = Nothing
        Me.rptPayments.DmsDataControl = DmsDataControl1
        Me.rptPayments.ExpandColor = System.Drawing.Color.Black
        Me.rptPayments.FetchRowStyles = True
        Me.rptPayments.FilterBar = False
        Me.rptPayments.GroupBar = False
        Me.rptPayments.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptPayments.GroupSummary = DorleVo.DmsReport.GroupFooterMode.One
        Me.rptPayments.Heading = "Report"
        Me.rptPayments.Location = New System.Drawing.Point(8, 8)
        Me.rptPayments.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptPayments.MarqueeStyle = Nothing
        Me.rptPayments.MultiSelect = False
        Me.rptPayments.Name = "rptPayments"
        Me.rptPayments.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptPayments.ScrollTrack = False
        Me.rptPayments.ShowSelectedCell = True
        Me.rptPayments.Size = New System.Drawing.Size(696, 360)
        Me.rptPayments.SourceDataView = Nothing
        Me.rptPayments.TabIndex = 0
        Me.rptPayments.ToolTipController = Nothing
        Me.rptPayments.WrapCellPointer = True
        '
        'SubmitClaimButton
        '
        Me.SubmitClaimButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitClaimButton.Appearance.Options.UseFont = True
        Me.SubmitClaimButton.DefaultButton = True
        Me.SubmitClaimButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SubmitClaimButton.Location = New System.Drawing.Point(367, 81)
        Me.SubmitClaimButton.Name = "SubmitClaimButton"
        Me.SubmitClaimButton.Size = New System.Drawing.Size(114, 23)
    End Sub

End Class
