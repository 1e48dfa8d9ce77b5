Partial Public Class frmCustomerVehicle
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'DmsTextBox61
        '
        Me.DmsTextBox61.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox61.Appearance.Options.UseFont = True
        Me.DmsTextBox61.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox61.DmsDataControl = Nothing
        Me.DmsTextBox61.HintText = ""
        Me.DmsTextBox61.IsModified = False
        Me.DmsTextBox61.IsSage = False
        Me.DmsTextBox61.Location = New System.Drawing.Point(644, 149)
        Me.DmsTextBox61.MultiLine = False
        Me.DmsTextBox61.MultiLineSeperator = "ü"
        Me.DmsTextBox61.Name = "DmsTextBox61"
        Me.DmsTextBox61.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox61.Password = False
        Me.DmsTextBox61.ReadOnly = False
        Me.DmsTextBox61.RecordName = "Vehicle"
        Me.DmsTextBox61.SelectionStart = 0
        Me.DmsTextBox61.Size = New System.Drawing.Size(302, 24)
        Me.DmsTextBox61.Svmc = 0
        Me.DmsTextBox61.TabIndex = 36
        Me.DmsTextBox61.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox61.Vmc = 0
        Me.DmsTextBox61.WordWrap = False
        '
        'DmsTextBox60
        '
        Me.DmsTextBox60.AIPrompt = ""
        Me.DmsTextBox60.Amc = 94
        Me.DmsTextBox60.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox60.Appearance.Options.UseFont = True
        Me.DmsTextBox60.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox60.DmsDataControl = Nothing
        Me.DmsTextBox60.HintText = ""
        Me.DmsTextBox60.IsModified = False
        Me.DmsTextBox60.IsSage = False
        Me.DmsTextBox60.Location = New System.Drawing.Point(644, 204)
        Me.DmsTextBox60.MultiLine = False
        Me.DmsTextBox60.MultiLineSeperator = "ü"
        Me.DmsTextBox60.Name = "DmsTextBox60"
        Me.DmsTextBox60.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox60.Password = False
        Me.DmsTextBox60.ReadOnly = False
        Me.DmsTextBox60.RecordName = "Vehicle"
        Me.DmsTextBox60.SelectionStart = 0
        Me.DmsTextBox60.Size = New System.Drawing.Size(302, 24)
        Me.DmsTextBox60.Svmc = 0
        Me.DmsTextBox60.TabIndex = 38
        Me.DmsTextBox60.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox60.Vmc = 0
        Me.DmsTextBox60.WordWrap = False
        '
        'DmsTextBox59
        '
        Me.DmsTextBox59.AIPrompt = ""
        Me.DmsTextBox59.Amc = 90
        Me.DmsTextBox59.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox59.Appearance.Options.UseFont = True
        Me.DmsTextBox59.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox59.DmsDataControl = Nothing
        Me.DmsTextBox59.HintText = ""
        Me.DmsTextBox59.IsModified = False
        Me.DmsTextBox59.IsSage = False
        Me.DmsTextBox59.Location = New System.Drawing.Point(80, 204)
        Me.DmsTextBox59.MultiLine = False
        Me.DmsTextBox59.MultiLineSeperator = "ü"
        Me.DmsTextBox59.Name = "DmsTextBox59"
        Me.DmsTextBox59.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox59.Password = False
        Me.DmsTextBox59.ReadOnly = False
        Me.DmsTextBox59.RecordName = "Vehicle"
        Me.DmsTextBox59.SelectionStart = 0
        Me.DmsTextBox59.Size = New System.Drawing.Size(302, 24)
        Me.DmsTextBox59.Svmc = 0
        Me.DmsTextBox59.TabIndex = 32
        Me.DmsTextBox59.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox59.Vmc = 0
        Me.DmsTextBox59.WordWrap = False
        '
        'DmsTextBox58
        '
        Me.DmsTextBox58.AIPrompt = ""
        Me.DmsTextBox58.Amc = 89
        Me.DmsTextBox58.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox58.Appearance.Options.UseFont = True
        Me.DmsTextBox58.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox58.DmsDataControl = Nothing
        Me.DmsTextBox58.HintText = ""
        Me.DmsTextBox58.IsModified = False
        Me.DmsTextBox58.IsSage = False
        Me.DmsTextBox58.Location = New System.Drawing.Point(80, 150)
        Me.DmsTextBox58.MultiLine = False
        Me.DmsTextBox58.MultiLineSeperator = "ü"
        Me.DmsTextBox58.Name = "DmsTextBox58"
        Me.DmsTextBox58.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox58.Password = False
        Me.DmsTextBox58.ReadOnly = False
        Me.DmsTextBox58.RecordName = "Vehicle"
        Me.DmsTextBox58.SelectionStart = 0
        Me.DmsTextBox58.Size = New System.Drawing.Size(302, 24)
        Me.DmsTextBox58.Svmc = 0
        Me.DmsTextBox58.TabIndex = 28
        Me.DmsTextBox58.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox58.Vmc = 0
        Me.DmsTextBox58.WordWrap = False
        '
        'DmsTextBox57
        '
        Me.DmsTextBox57.AIPrompt = ""
        Me.DmsTextBox57.Amc = 88
        Me.DmsTextBox57.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox57.Appearance.Options.UseFont = True
        Me.DmsTextBox57.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox57.DmsDataControl = Nothing
        Me.DmsTextBox57.HintText = ""
        Me.DmsTextBox57.IsModified = False
        Me.DmsTextBox57.IsSage = False
        Me.DmsTextBox57.Location = New System.Drawing.Point(80, 109)
        Me.DmsTextBox57.MultiLine = False
        Me.DmsTextBox57.MultiLineSeperator = "ü"
        Me.DmsTextBox57.Name = "DmsTextBox57"
        Me.DmsTextBox57.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox57.Password = False
        Me.DmsTextBox57.ReadOnly = False
        Me.DmsTextBox57.RecordName = "Vehicle"
        Me.DmsTextBox57.SelectionStart = 0
        Me.DmsTextBox57.Size = New System.Drawing.Size(302, 24)
        Me.DmsTextBox57.Svmc = 0
        Me.DmsTextBox57.TabIndex = 26
        Me.DmsTextBox57.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox57.Vmc = 0
        Me.DmsTextBox57.WordWrap = False
        '
        'DmsTextBox56
        '
        Me.DmsTextBox56.AIPrompt = ""
        Me.DmsTextBox56.Amc = 87
        Me.DmsTextBox56.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox56.Appearance.Options.UseFont = True
        Me.DmsTextBox56.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox56.DmsDataControl = Nothing
        Me.DmsTextBox56.HintText = ""
        Me.DmsTextBox56.IsModified = False
        Me.DmsTextBox56.IsSage = False
        Me.DmsTextBox56.Location = New System.Drawing.Point(80, 63)
        Me.DmsTextBox56.MultiLine = False
        Me.DmsTextBox56.MultiLineSeperator = "ü"
        Me.DmsTextBox56.Name = "DmsTextBox56"
        Me.DmsTextBox56.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox56.Password = False
        Me.DmsTextBox56.ReadOnly = False
        Me.DmsTextBox56.RecordName = "Vehicle"
        Me.DmsTextBox56.SelectionStart = 0
        Me.DmsTextBox56.Size = New System.Drawing.Size(302, 24)
        Me.DmsTextBox56.Svmc = 0
        Me.DmsTextBox56.TabIndex = 23
        Me.DmsTextBox56.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox56.Vmc = 0
        Me.DmsTextBox56.WordWrap = False
        '
        'dmsBtnJobAuthorisationEmailTwo
        '
        Me.dmsBtnJobAuthorisationEmailTwo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnJobAuthorisationEmailTwo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnJobAuthorisationEmailTwo.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnJobAuthorisationEmailTwo.Appearance.Options.UseBackColor = True
        Me.dmsBtnJobAuthorisationEmailTwo.Appearance.Options.UseFont = True
        Me.dmsBtnJobAuthorisationEmailTwo.Appearance.Options.UseForeColor = True
        Me.dmsBtnJobAuthorisationEmailTwo.DefaultButton = False
        Me.dmsBtnJobAuthorisationEmailTwo.DmsDataControl = Nothing
        Me.dmsBtnJobAuthorisationEmailTwo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnJobAuthorisationEmailTwo.Location = New System.Drawing.Point(403, 205)
        Me.dmsBtnJobAuthorisationEmailTwo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnJobAuthorisationEmailTwo.Name = "dmsBtnJobAuthorisationEmailTwo"
        Me.dmsBtnJobAuthorisationEmailTwo.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnJobAuthorisationEmailTwo.TabIndex = 33
        Me.dmsBtnJobAuthorisationEmailTwo.Text = "Email"
        Me.dmsBtnJobAuthorisationEmailTwo.UseVisualStyleBackColor = False
        '
        'dmsBtnJobAuthorisationEmailOne
        '
        Me.dmsBtnJobAuthorisationEmailOne.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnJobAuthorisationEmailOne.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.dmsBtnJobAuthorisationEmailOne.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnJobAuthorisationEmailOne.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnJobAuthorisationEmailOne.Appearance.Options.UseBackColor = True
        Me.dmsBtnJobAuthorisationEmailOne.Appearance.Options.UseBorderColor = True
        Me.dmsBtnJobAuthorisationEmailOne.Appearance.Options.UseFont = True
        Me.dmsBtnJobAuthorisationEmailOne.Appearance.Options.UseForeColor = True
        Me.dmsBtnJobAuthorisationEmailOne.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.dmsBtnJobAuthorisationEmailOne.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.dmsBtnJobAuthorisationEmailOne.AppearanceHovered.Options.UseBackColor = True
        Me.dmsBtnJobAuthorisationEmailOne.AppearanceHovered.Options.UseForeColor = True
        Me.dmsBtnJobAuthorisationEmailOne.DefaultButton = True
        Me.dmsBtnJobAuthorisationEmailOne.DmsDataControl = Nothing
        Me.dmsBtnJobAuthorisationEmailOne.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnJobAuthorisationEmailOne.Location = New System.Drawing.Point(403, 150)
        Me.dmsBtnJobAuthorisationEmailOne.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnJobAuthorisationEmailOne.Name = "dmsBtnJobAuthorisationEmailOne"
        Me.dmsBtnJobAuthorisationEmailOne.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnJobAuthorisationEmailOne.TabIndex = 30
        Me.dmsBtnJobAuthorisationEmailOne.Text = "Email"
        Me.dmsBtnJobAuthorisationEmailOne.UseVisualStyleBackColor = False
        '
        'Label75
        '
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label75.ImageAlign = Nothing
        Me.Label75.Location = New System.Drawing.Point(18, 215)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(33, 13)
        Me.Label75.TabIndex = 31
        Me.Label75.Text = "Email 2"
        Me.Label75.TextAlign = "MiddleLeft"
        '
        'Label74
        '
        Me.Label74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label74.ImageAlign = Nothing
        Me.Label74.Location = New System.Drawing.Point(18, 161)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(33, 13)
        Me.Label74.TabIndex = 29
        Me.Label74.Text = "Email 1"
        Me.Label74.TextAlign = "MiddleLeft"
        '
        'Label73
        '
        Me.Label73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label73.ImageAlign = Nothing
        Me.Label73.Location = New System.Drawing.Point(18, 120)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(50, 13)
        Me.Label73.TabIndex = 27
        Me.Label73.Text = "Telephone"
        Me.Label73.TextAlign = "MiddleLeft"
        '
        'Label72
        '
        Me.Label72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label72.ImageAlign = Nothing
        Me.Label72.Location = New System.Drawing.Point(18, 74)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(27, 13)
        Me.Label72.TabIndex = 25
        Me.Label72.Text = "Name"
        Me.Label72.TextAlign = "MiddleLeft"
        '
        'Label71
        '
        Me.Label71.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Appearance.Options.UseFont = True
        Me.Label71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label71.ImageAlign = Nothing
        Me.Label71.Location = New System.Drawing.Point(579, 8)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(128, 13)
        Me.Label71.TabIndex = 24
        Me.Label71.Text = "Contact - Job Progress"
        Me.Label71.TextAlign = Nothing
        '
        'Label70
        '
        Me.Label70.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Appearance.Options.UseFont = True
        Me.Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label70.ImageAlign = Nothing
        Me.Label70.Location = New System.Drawing.Point(8, 8)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(155, 13)
        Me.Label70.TabIndex = 22
        Me.Label70.Text = "Contact - Job Authorisation"
        Me.Label70.TextAlign = Nothing
        '
        'tbPageServiceAlerts
        '
        Me.tbPageServiceAlerts.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbPageServiceAlerts.Appearance.PageClient.Options.UseBackColor = True
        Me.tbPageServiceAlerts.Controls.Add(Me.XtraScrollableControl5)
        Me.tbPageServiceAlerts.Name = "tbPageServiceAlerts"
        Me.tbPageServiceAlerts.Size = New System.Drawing.Size(1326, 440)
        Me.tbPageServiceAlerts.Text = "Service Alerts"
        '
        'XtraScrollableControl5
        '
        Me.XtraScrollableControl5.Controls.Add(Me.dmsDtnAddServiceAlert)
        Me.XtraScrollableControl5.Controls.Add(Me.lvwServiceAlerts)
        Me.XtraScrollableControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl5.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl5.Name = "XtraScrollableControl5"
        Me.XtraScrollableControl5.Size = New System.Drawing.Size(1326, 440)
        Me.XtraScrollableControl5.TabIndex = 0
        '
        'dmsDtnAddServiceAlert
        '
        Me.dmsDtnAddServiceAlert.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsDtnAddServiceAlert.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsDtnAddServiceAlert.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsDtnAddServiceAlert.Appearance.Options.UseBackColor = True
        Me.dmsDtnAddServiceAlert.Appearance.Options.UseFont = True
        Me.dmsDtnAddServiceAlert.Appearance.Options.UseForeColor = True
        Me.dmsDtnAddServiceAlert.DefaultButton = False
        Me.dmsDtnAddServiceAlert.DmsDataControl = Nothing
        Me.dmsDtnAddServiceAlert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsDtnAddServiceAlert.Location = New System.Drawing.Point(649, 7)
        Me.dmsDtnAddServiceAlert.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsDtnAddServiceAlert.Name = "dmsDtnAddServiceAlert"
        Me.dmsDtnAddServiceAlert.Size = New System.Drawing.Size(120, 36)
        Me.dmsDtnAddServiceAlert.TabIndex = 3
        Me.dmsDtnAddServiceAlert.Text = "Add"
        Me.dmsDtnAddServiceAlert.UseVisualStyleBackColor = False
        '
        'lvwServiceAlerts
        '
        Me.lvwServiceAlerts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvwServiceAlerts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwServiceAlerts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvwServiceAlerts.HideSelection = False
        Me.lvwServiceAlerts.Location = New System.Drawing.Point(8, 7)
        Me.lvwServiceAlerts.Name = "lvwServiceAlerts"
        Me.lvwServiceAlerts.Size = New System.Drawing.Size(623, 426)
        Me.lvwServiceAlerts.TabIndex = 2
        Me.lvwServiceAlerts.UseCompatibleStateImageBehavior = False
        Me.lvwServiceAlerts.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Date"
        Me.ColumnHeader1.Width = 75
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Comment"
        Me.ColumnHeader2.Width = 290
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "By Whom"
        Me.ColumnHeader3.Width = 191
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Actioned"
        '
        'tabPageGenricNotes
        '
        Me.tabPageGenricNotes.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabPageGenricNotes.Appearance.PageClient.Options.UseBackColor = True
        Me.tabPageGenricNotes.Controls.Add(Me.XtraScrollableControl6)
        Me.tabPageGenricNotes.Name = "tabPageGenricNotes"
        Me.tabPageGenricNotes.Size = New System.Drawing.Size(1326, 440)
        Me.tabPageGenricNotes.Text = "Generic Notes"
        '
        'XtraScrollableControl6
        '
        Me.XtraScrollableControl6.Controls.Add(Me.DmsTextBox55)
        Me.XtraScrollableControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl6.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl6.Name = "XtraScrollableControl6"
        Me.XtraScrollableControl6.Size = New System.Drawing.Size(1326, 440)
        Me.XtraScrollableControl6.TabIndex = 0
        '
        'DmsTextBox55
        '
        Me.DmsTextBox55.AIPrompt = ""
        Me.DmsTextBox55.Amc = 85
        Me.DmsTextBox55.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox55.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox55.Appearance.Options.UseFont = True
        Me.DmsTextBox55.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox55.DmsDataControl = Nothing
        Me.DmsTextBox55.HintText = ""
        Me.DmsTextBox55.IsModified = False
        Me.DmsTextBox55.IsSage = False
        Me.DmsTextBox55.Location = New System.Drawing.Point(9, 9)
        Me.DmsTextBox55.MultiLine = True
        Me.DmsTextBox55.MultiLineSeperator = "ü"
        Me.DmsTextBox55.Name = "DmsTextBox55"
        Me.DmsTextBox55.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox55.Password = False
        Me.DmsTextBox55.ReadOnly = False
        Me.DmsTextBox55.RecordName = "Vehicle"
        Me.DmsTextBox55.SelectionStart = 0
        Me.DmsTextBox55.Size = New System.Drawing.Size(1309, 423)
        Me.DmsTextBox55.Svmc = 0
        Me.DmsTextBox55.TabIndex = 1
        Me.DmsTextBox55.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox55.Vmc = 0
        Me.DmsTextBox55.WordWrap = False
        '
        'tbWarranty
        '
        Me.tbWarranty.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbWarranty.Appearance.PageClient.Options.UseBackColor = True
        Me.tbWarranty.Controls.Add(Me.XtraScrollableControl7)
        Me.tbWarranty.Name = "tbWarranty"
        Me.tbWarranty.Size = New System.Drawing.Size(1326, 440)
        Me.tbWarranty.Text = "Warranty"
        '
        'XtraScrollableControl7
        '
        Me.XtraScrollableControl7.Controls.Add(Me.DmsTextBox71)
        Me.XtraScrollableControl7.Controls.Add(Me.DmsTextBox70)
        Me.XtraScrollableControl7.Controls.Add(Me.DmsTextBox69)
        Me.XtraScrollableControl7.Controls.Add(Me.Label89)
        Me.XtraScrollableControl7.Controls.Add(Me.Label88)
        Me.XtraScrollableControl7.Controls.Add(Me.Label87)
        Me.XtraScrollableControl7.Controls.Add(Me.DmsTextBox32)
        Me.XtraScrollableControl7.Controls.Add(Me.Label36)
        Me.XtraScrollableControl7.Controls.Add(Me.DmsTextBox31)
        Me.XtraScrollableControl7.Controls.Add(Me.Label35)
        Me.XtraScrollableControl7.Controls.Add(Me.DmsTextBox30)
        Me.XtraScrollableControl7.Controls.Add(Me.Label34)
        Me.XtraScrollableControl7.Controls.Add(Me.Label33)
        Me.XtraScrollableControl7.Controls.Add(Me.DmsTextBox29)
        Me.XtraScrollableControl7.Controls.Add(Me.Label32)
        Me.XtraScrollableControl7.Controls.Add(Me.DmsTextBox28)
        Me.XtraScrollableControl7.Controls.Add(Me.Label31)
        Me.XtraScrollableControl7.Controls.Add(Me.Label30)
        Me.XtraScrollableControl7.Controls.Add(Me.DmsTextBox27)
        Me.XtraScrollableControl7.Controls.Add(Me.Label29)
        Me.XtraScrollableControl7.Controls.Add(Me.DmsTextBox26)
        Me.XtraScrollableControl7.Controls.Add(Me.label28)
        Me.XtraScrollableControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl7.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl7.Name = "XtraScrollableControl7"
        Me.XtraScrollableControl7.Size = New System.Drawing.Size(1326, 440)
        Me.XtraScrollableControl7.TabIndex = 0
        '
        'DmsTextBox71
        '
        Me.DmsTextBox71.AIPrompt = ""
        Me.DmsTextBox71.Amc = 22
        Me.DmsTextBox71.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox71.Appearance.Options.UseFont = True
        Me.DmsTextBox71.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox71.DmsDataControl = Nothing
        Me.DmsTextBox71.HintText = ""
        Me.DmsTextBox71.IsModified = False
        Me.DmsTextBox71.IsSage = False
        Me.DmsTextBox71.Location = New System.Drawing.Point(592, 128)
        Me.DmsTextBox71.MultiLine = False
        Me.DmsTextBox71.MultiLineSeperator = "ü"
        Me.DmsTextBox71.Name = "DmsTextBox71"
        Me.DmsTextBox71.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox71.Password = False
        Me.DmsTextBox71.ReadOnly = False
        Me.DmsTextBox71.RecordName = "Vehicle"
        Me.DmsTextBox71.SelectionStart = 0
        Me.DmsTextBox71.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox71.Svmc = 0
        Me.DmsTextBox71.TabIndex = 45
        Me.DmsTextBox71.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox71.Vmc = 7
        Me.DmsTextBox71.WordWrap = False
        '
        'DmsTextBox70
        '
        Me.DmsTextBox70.AIPrompt = ""
        Me.DmsTextBox70.Amc = 22
        Me.DmsTextBox70.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox70.Appearance.Options.UseFont = True
        Me.DmsTextBox70.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox70.DmsDataControl = Nothing
        Me.DmsTextBox70.HintText = ""
        Me.DmsTextBox70.IsModified = False
        Me.DmsTextBox70.IsSage = False
        Me.DmsTextBox70.Location = New System.Drawing.Point(592, 86)
        Me.DmsTextBox70.MultiLine = False
        Me.DmsTextBox70.MultiLineSeperator = "ü"
        Me.DmsTextBox70.Name = "DmsTextBox70"
        Me.DmsTextBox70.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox70.Password = False
        Me.DmsTextBox70.ReadOnly = False
        Me.DmsTextBox70.RecordName = "Vehicle"
        Me.DmsTextBox70.SelectionStart = 0
        Me.DmsTextBox70.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox70.Svmc = 0
        Me.DmsTextBox70.TabIndex = 44
        Me.DmsTextBox70.Type = DorleVo.DmsTextBox.DataType.DTTM
        Me.DmsTextBox70.Vmc = 5
        Me.DmsTextBox70.WordWrap = False
        '
        'DmsTextBox69
        '
        Me.DmsTextBox69.AIPrompt = ""
        Me.DmsTextBox69.Amc = 22
        Me.DmsTextBox69.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox69.Appearance.Options.UseFont = True
        Me.DmsTextBox69.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox69.DmsDataControl = Nothing
        Me.DmsTextBox69.HintText = ""
        Me.DmsTextBox69.IsModified = False
        Me.DmsTextBox69.IsSage = False
        Me.DmsTextBox69.Location = New System.Drawing.Point(592, 49)
        Me.DmsTextBox69.MultiLine = False
        Me.DmsTextBox69.MultiLineSeperator = "ü"
        Me.DmsTextBox69.Name = "DmsTextBox69"
        Me.DmsTextBox69.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox69.Password = False
        Me.DmsTextBox69.ReadOnly = False
        Me.DmsTextBox69.RecordName = "Vehicle"
        Me.DmsTextBox69.SelectionStart = 0
        Me.DmsTextBox69.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox69.Svmc = 0
        Me.DmsTextBox69.TabIndex = 43
        Me.DmsTextBox69.Type = DorleVo.DmsTextBox.DataType.DTTM
        Me.DmsTextBox69.Vmc = 8
        Me.DmsTextBox69.WordWrap = False
        '
        'Label89
        '
        Me.Label89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label89.ImageAlign = Nothing
        Me.Label89.Location = New System.Drawing.Point(473, 128)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(94, 13)
        Me.Label89.TabIndex = 42
        Me.Label89.Text = "Warranty Company"
        Me.Label89.TextAlign = Nothing
        '
        'Label88
        '
        Me.Label88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label88.ImageAlign = Nothing
        Me.Label88.Location = New System.Drawing.Point(473, 86)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(83, 13)
        Me.Label88.TabIndex = 41
        Me.Label88.Text = "Date of Purchase"
        Me.Label88.TextAlign = Nothing
        '
        'Label87
        '
        Me.Label87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label87.ImageAlign = Nothing
        Me.Label87.Location = New System.Drawing.Point(473, 49)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(93, 13)
        Me.Label87.TabIndex = 40
        Me.Label87.Text = "Warranty End Date"
        Me.Label87.TextAlign = Nothing
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.AIPrompt = ""
        Me.DmsTextBox32.Amc = 22
        Me.DmsTextBox32.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox32.Appearance.Options.UseFont = True
        Me.DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.HintText = ""
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(332, 219)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.ReadOnly = False
        Me.DmsTextBox32.RecordName = "Vehicle"
        Me.DmsTextBox32.SelectionStart = 0
        Me.DmsTextBox32.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 39
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.NUM
        Me.DmsTextBox32.Vmc = 3
        Me.DmsTextBox32.WordWrap = False
        '
        'Label36
        '
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.ImageAlign = Nothing
        Me.Label36.Location = New System.Drawing.Point(229, 219)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(70, 13)
        Me.Label36.TabIndex = 38
        Me.Label36.Text = "Purchase Price"
        Me.Label36.TextAlign = Nothing
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.AIPrompt = ""
        Me.DmsTextBox31.Amc = 22
        Me.DmsTextBox31.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox31.Appearance.Options.UseFont = True
        Me.DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox31.DmsDataControl = Nothing
        Me.DmsTextBox31.HintText = ""
        Me.DmsTextBox31.IsModified = False
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(332, 179)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.ReadOnly = False
        Me.DmsTextBox31.RecordName = "Vehicle"
        Me.DmsTextBox31.SelectionStart = 0
        Me.DmsTextBox31.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox31.Svmc = 0
        Me.DmsTextBox31.TabIndex = 37
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox31.Vmc = 4
        Me.DmsTextBox31.WordWrap = False
        '
        'Label35
        '
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.ImageAlign = Nothing
        Me.Label35.Location = New System.Drawing.Point(229, 179)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(43, 13)
        Me.Label35.TabIndex = 36
        Me.Label35.Text = "Policy No"
        Me.Label35.TextAlign = Nothing
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.AIPrompt = ""
        Me.DmsTextBox30.Amc = 22
        Me.DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox30.Appearance.Options.UseFont = True
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.HintText = ""
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(332, 128)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.ReadOnly = False
        Me.DmsTextBox30.RecordName = "Vehicle"
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 35
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.DTTM
        Me.DmsTextBox30.Vmc = 5
        Me.DmsTextBox30.WordWrap = False
        '
        'Label34
        '
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ImageAlign = Nothing
        Me.Label34.Location = New System.Drawing.Point(229, 128)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(50, 13)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "Start Date"
        Me.Label34.TextAlign = Nothing
        '
        'Label33
        '
        Me.Label33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Appearance.Options.UseFont = True
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(9, 9)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(150, 14)
        Me.Label33.TabIndex = 33
        Me.Label33.Text = "Manufacturers Warranty"
        Me.Label33.TextAlign = Nothing
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.AIPrompt = ""
        Me.DmsTextBox29.Amc = 22
        Me.DmsTextBox29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.Appearance.Options.UseFont = True
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.HintText = ""
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(332, 86)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.ReadOnly = False
        Me.DmsTextBox29.RecordName = "Vehicle"
        Me.DmsTextBox29.SelectionStart = 0
        Me.DmsTextBox29.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox29.Svmc = 0
        Me.DmsTextBox29.TabIndex = 32
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.BOOL
        Me.DmsTextBox29.Vmc = 2
        Me.DmsTextBox29.WordWrap = False
        '
        'Label32
        '
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(229, 86)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(36, 13)
        Me.Label32.TabIndex = 31
        Me.Label32.Text = "Mileage"
        Me.Label32.TextAlign = Nothing
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.AIPrompt = ""
        Me.DmsTextBox28.Amc = 22
        Me.DmsTextBox28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.Appearance.Options.UseFont = True
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.HintText = ""
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(332, 49)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.ReadOnly = False
        Me.DmsTextBox28.RecordName = "Vehicle"
        Me.DmsTextBox28.SelectionStart = 0
        Me.DmsTextBox28.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 30
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.BOOL
        Me.DmsTextBox28.Vmc = 1
        Me.DmsTextBox28.WordWrap = False
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(229, 49)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 13)
        Me.Label31.TabIndex = 29
        Me.Label31.Text = "Term (Months)"
        Me.Label31.TextAlign = Nothing
        '
        'Label30
        '
        Me.Label30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Appearance.Options.UseFont = True
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(229, 9)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(119, 14)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "Extended Warranty"
        Me.Label30.TextAlign = Nothing
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.AIPrompt = ""
        Me.DmsTextBox27.Amc = 21
        Me.DmsTextBox27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Appearance.Options.UseFont = True
        Me.DmsTextBox27.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.HintText = ""
        Me.DmsTextBox27.IsModified = False
        Me.DmsTextBox27.IsSage = False
        Me.DmsTextBox27.Location = New System.Drawing.Point(89, 83)
        Me.DmsTextBox27.MultiLine = False
        Me.DmsTextBox27.MultiLineSeperator = "ü"
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox27.Password = False
        Me.DmsTextBox27.ReadOnly = False
        Me.DmsTextBox27.RecordName = "Vehicle"
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 27
        Me.DmsTextBox27.Type = DorleVo.DmsTextBox.DataType.BOOL
        Me.DmsTextBox27.Vmc = 2
        Me.DmsTextBox27.WordWrap = False
        '
        'Label29
        '
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(13, 86)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(23, 13)
        Me.Label29.TabIndex = 26
        Me.Label29.Text = "Miles"
        Me.Label29.TextAlign = Nothing
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.AIPrompt = ""
        Me.DmsTextBox26.Amc = 21
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.HintText = ""
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(89, 46)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.ReadOnly = False
        Me.DmsTextBox26.RecordName = "Vehicle"
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 25
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.BOOL
        Me.DmsTextBox26.Vmc = 1
        Me.DmsTextBox26.WordWrap = False
        '
        'label28
        '
        Me.label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.label28.ImageAlign = Nothing
        Me.label28.Location = New System.Drawing.Point(13, 49)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(58, 13)
        Me.label28.TabIndex = 24
        Me.label28.Text = "Term (mths)"
        Me.label28.TextAlign = Nothing
        '
        'tbPurchase
        '
        Me.tbPurchase.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbPurchase.Appearance.PageClient.Options.UseBackColor = True
        Me.tbPurchase.Controls.Add(Me.XtraScrollableControl8)
        Me.tbPurchase.Name = "tbPurchase"
        Me.tbPurchase.Size = New System.Drawing.Size(1326, 440)
        Me.tbPurchase.Text = "Purchase Details"
        '
        'XtraScrollableControl8
        '
        Me.XtraScrollableControl8.Controls.Add(Me.pnlFin)
        Me.XtraScrollableControl8.Controls.Add(Me.pnlMain)
        Me.XtraScrollableControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl8.Location = New System.Drawing.Point(0, 0)
        Me.XtraScrollableControl8.Name = "XtraScrollableControl8"
        Me.XtraScrollableControl8.Size = New System.Drawing.Size(1326, 440)
        Me.XtraScrollableControl8.TabIndex = 0
        '
        'pnlFin
        '
        Me.pnlFin.Controls.Add(Me.Label19)
        Me.pnlFin.Controls.Add(Me.DmsTextBox17)
        Me.pnlFin.Controls.Add(Me.Label57)
        Me.pnlFin.Controls.Add(Me.DmsTextBox44)
        Me.pnlFin.Controls.Add(Me.Label58)
        Me.pnlFin.Controls.Add(Me.dmsTxtFinExp)
        Me.pnlFin.Controls.Add(Me.Label20)
        Me.pnlFin.Controls.Add(Me.DmsTextBox18)
        Me.pnlFin.Controls.Add(Me.Label53)
        Me.pnlFin.Controls.Add(Me.DmsTextBox40)
        Me.pnlFin.Controls.Add(Me.Label56)
        Me.pnlFin.Controls.Add(Me.DmsTextBox43)
        Me.pnlFin.Controls.Add(Me.DmsTextBox41)
        Me.pnlFin.Controls.Add(Me.DmsTextBox42)
        Me.pnlFin.Controls.Add(Me.Label54)
        Me.pnlFin.Controls.Add(Me.Label55)
        Me.pnlFin.Location = New System.Drawing.Point(8, 175)
        Me.pnlFin.Name = "pnlFin"
        Me.pnlFin.Size = New System.Drawing.Size(1083, 206)
        Me.pnlFin.TabIndex = 29
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(14, 13)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Finance Company"
        Me.Label19.TextAlign = "MiddleLeft"
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 15
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.HintText = ""
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(138, 13)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.ReadOnly = False
        Me.DmsTextBox17.RecordName = "Vehicle"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 5
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox17.Vmc = 1
        Me.DmsTextBox17.WordWrap = False
        '
        'Label57
        '
        Me.Label57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label57.ImageAlign = Nothing
        Me.Label57.Location = New System.Drawing.Point(14, 43)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(64, 13)
        Me.Label57.TabIndex = 22
        Me.Label57.Text = "Finance Type"
        Me.Label57.TextAlign = "MiddleLeft"
        '
        'DmsTextBox44
        '
        Me.DmsTextBox44.AIPrompt = ""
        Me.DmsTextBox44.Amc = 16
        Me.DmsTextBox44.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox44.Appearance.Options.UseFont = True
        Me.DmsTextBox44.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox44.DmsDataControl = Nothing
        Me.DmsTextBox44.HintText = ""
        Me.DmsTextBox44.IsModified = False
        Me.DmsTextBox44.IsSage = False
        Me.DmsTextBox44.Location = New System.Drawing.Point(138, 42)
        Me.DmsTextBox44.MultiLine = False
        Me.DmsTextBox44.MultiLineSeperator = "ü"
        Me.DmsTextBox44.Name = "DmsTextBox44"
        Me.DmsTextBox44.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox44.Password = False
        Me.DmsTextBox44.ReadOnly = False
        Me.DmsTextBox44.RecordName = "Vehicle"
        Me.DmsTextBox44.SelectionStart = 0
        Me.DmsTextBox44.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox44.Svmc = 0
        Me.DmsTextBox44.TabIndex = 23
        Me.DmsTextBox44.Type = DorleVo.DmsTextBox.DataType.TEXT
        Me.DmsTextBox44.Vmc = 5
        Me.DmsTextBox44.WordWrap = False

    End Sub

End Class
