Partial Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkshopJobProcessing))
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.DmsTextBox26.AIPrompt = ""
        Me.DmsTextBox26.Amc = 196
        Me.DmsTextBox26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Appearance.Options.UseFont = True
        Me.DmsTextBox26.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.Enabled = False
        Me.DmsTextBox26.HintText = ""
        Me.DmsTextBox26.IsModified = False
        Me.DmsTextBox26.IsSage = False
        Me.DmsTextBox26.Location = New System.Drawing.Point(93, 66)
        Me.DmsTextBox26.MultiLine = False
        Me.DmsTextBox26.MultiLineSeperator = "ü"
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox26.Password = False
        Me.DmsTextBox26.ReadOnly = False
        Me.DmsTextBox26.RecordName = "Jobcard"
        Me.DmsTextBox26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(183, 19)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 2
        Me.DmsTextBox26.Type = DorleVo.DmsTextBox.DataType.DmsTxt
        Me.DmsTextBox26.Vmc = 3
        Me.DmsTextBox26.WordWrap = False
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(37, 66)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 18)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "Type"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.AIPrompt = ""
        Me.DmsTextBox25.Amc = 196
        Me.DmsTextBox25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Appearance.Options.UseFont = True
        Me.DmsTextBox25.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.Enabled = False
        Me.DmsTextBox25.HintText = ""
        Me.DmsTextBox25.IsModified = False
        Me.DmsTextBox25.IsSage = False
        Me.DmsTextBox25.Location = New System.Drawing.Point(93, 30)
        Me.DmsTextBox25.MultiLine = False
        Me.DmsTextBox25.MultiLineSeperator = "ü"
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox25.Password = False
        Me.DmsTextBox25.ReadOnly = False
        Me.DmsTextBox25.RecordName = "Jobcard"
        Me.DmsTextBox25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(183, 20)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 1
        Me.DmsTextBox25.Type = DorleVo.DmsTextBox.DataType.DmsTxt
        Me.DmsTextBox25.Vmc = 2
        Me.DmsTextBox25.WordWrap = False
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(37, 30)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(50, 19)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Supplier"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox6.Appearance.Options.UseBackColor = True
        Me.GroupBox6.Controls.Add(Me.DmsTextBox22)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox21)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox20)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox19)
        Me.GroupBox6.Controls.Add(Me.DmsTextBox13)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Location = New System.Drawing.Point(564, 282)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(326, 145)
        Me.GroupBox6.TabIndex = 71
        Me.GroupBox6.Text = "Order Nos"
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.AIPrompt = ""
        Me.DmsTextBox22.Amc = 129
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.HintText = ""
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(86, 65)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.ReadOnly = False
        Me.DmsTextBox22.RecordName = "Jobcard"
        Me.DmsTextBox22.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(171, 19)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 3
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.DmsTxt
        Me.DmsTextBox22.Vmc = 3
        Me.DmsTextBox22.WordWrap = False
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(11, 67)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 18)
        Me.Label26.TabIndex = 69
        Me.Label26.Text = "Internal"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.AIPrompt = ""
        Me.DmsTextBox21.Amc = 129
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.HintText = ""
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(86, 110)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.ReadOnly = False
        Me.DmsTextBox21.RecordName = "Jobcard"
        Me.DmsTextBox21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(171, 19)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 5
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.DmsTxt
        Me.DmsTextBox21.Vmc = 6
        Me.DmsTextBox21.WordWrap = False
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.AIPrompt = ""
        Me.DmsTextBox20.Amc = 129
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.HintText = ""
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(86, 88)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.ReadOnly = False
        Me.DmsTextBox20.RecordName = "Jobcard"
        Me.DmsTextBox20.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(171, 19)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 4
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.DmsTxt
        Me.DmsTextBox20.Vmc = 5
        Me.DmsTextBox20.WordWrap = False
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 129
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.HintText = ""
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(86, 44)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.ReadOnly = False
        Me.DmsTextBox19.RecordName = "Jobcard"
        Me.DmsTextBox19.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(171, 19)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 2
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.DmsTxt
        Me.DmsTextBox19.Vmc = 2
        Me.DmsTextBox19.WordWrap = False
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 129
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(86, 23)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.ReadOnly = False
        Me.DmsTextBox13.RecordName = "Jobcard"
        Me.DmsTextBox13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(171, 19)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 1
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.DmsTxt
        Me.DmsTextBox13.Vmc = 1
        Me.DmsTextBox13.WordWrap = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(11, 110)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 19)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "Lease Co"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(11, 89)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 18)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Insurance"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(11, 47)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 19)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Warranty"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(11, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 19)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Customer"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tabRequests
        '
        Me.tabRequests.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabRequests.Appearance.PageClient.Options.UseBackColor = True
        Me.tabRequests.Controls.Add(Me.DmsJobList4)
        Me.tabRequests.Name = "tabRequests"
        Me.tabRequests.Size = New System.Drawing.Size(1445, 427)
        Me.tabRequests.Text = "Customer Requests"
        '
        'DmsJobList4
        '
        Me.DmsJobList4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsJobList4.DmsDataControl = Nothing
        Me.DmsJobList4.IsQuotation = False
        Me.DmsJobList4.JobNo = Nothing
        Me.DmsJobList4.Location = New System.Drawing.Point(11, 16)
        Me.DmsJobList4.MinimumSize = New System.Drawing.Size(750, 300)
        Me.DmsJobList4.Name = "DmsJobList4"
        Me.DmsJobList4.RecordName = "Jobcard"
        Me.DmsJobList4.Size = New System.Drawing.Size(1392, 404)
        Me.DmsJobList4.TabIndex = 0
        Me.DmsJobList4.TechniciansOnly = False
        '
        'TabControl1
        '
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        Me.TabControl1.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.TabControl1.AppearancePage.HeaderActive.Options.UseFont = True
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(4, 23)
        Me.TabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabRequests
        Me.TabControl1.Size = New System.Drawing.Size(1449, 468)
        Me.TabControl1.TabIndex = 6
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabRequests, Me.tabContact, Me.tabScheduling, Me.tabServHist, Me.tabParts, Me.tabHistory, Me.tabNotes, Me.TbpVhc, Me.tabCommunication, Me.tabDocuments})
        '
        'tabDocuments
        '
        Me.tabDocuments.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabDocuments.Appearance.PageClient.Options.UseBackColor = True
        Me.tabDocuments.Name = "tabDocuments"
        Me.tabDocuments.Size = New System.Drawing.Size(1445, 425)
        Me.tabDocuments.Text = "Documents"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.DmsTextBox30)
        Me.GroupBox3.Controls.Add(Me.lblAccountText)
        Me.GroupBox3.Controls.Add(Me.lblJobCardType)
        Me.GroupBox3.Controls.Add(Me.txtPayee)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 523)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(438, 105)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.Text = "Payee"
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.AIPrompt = ""
        Me.DmsTextBox30.Amc = 196
        Me.DmsTextBox30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox30.Appearance.Options.UseFont = True
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.HintText = ""
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(-564, 369)
        Me.DmsTextBox30.MultiLine = True
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.ReadOnly = False
        Me.DmsTextBox30.RecordName = "JobCard"
        Me.DmsTextBox30.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(623, 52)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 3
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.DmsTxt
        Me.DmsTextBox30.Vmc = 0
        Me.DmsTextBox30.WordWrap = False
        '
        'lblAccountText
        '
        Me.lblAccountText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAccountText.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccountText.ForeColor = System.Drawing.Color.Firebrick
        Me.lblAccountText.Location = New System.Drawing.Point(9, 75)
        Me.lblAccountText.Name = "lblAccountText"
        Me.lblAccountText.Size = New System.Drawing.Size(419, 24)
        Me.lblAccountText.TabIndex = 2
        '
        'lblJobCardType
        '
        Me.lblJobCardType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblJobCardType.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJobCardType.ForeColor = System.Drawing.Color.Firebrick
        Me.lblJobCardType.Location = New System.Drawing.Point(9, 28)
        Me.lblJobCardType.Name = "lblJobCardType"
        Me.lblJobCardType.Size = New System.Drawing.Size(419, 20)
        Me.lblJobCardType.TabIndex = 1
        '
        'txtPayee
        '
        Me.txtPayee.AllowCreate = False
        Me.txtPayee.Amc = 115
        Me.txtPayee.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPayee.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPayee.Appearance.Options.UseFont = True
        Me.txtPayee.CacheResults = False
        Me.txtPayee.DefaultValue = "1"
        Me.txtPayee.Description = New String() {"Private", "Private (Account)", "Business", "Business (Account)"}
        Me.txtPayee.DmsDataControl = Nothing
        Me.txtPayee.DmsRecordName = "Jobcard"
        Me.txtPayee.IsCompany = False
        Me.txtPayee.Location = New System.Drawing.Point(9, 51)
        Me.txtPayee.LookupAmc = "0"
        Me.txtPayee.LookupData = ""
        Me.txtPayee.LookupFileName = "PROFILE.TABLES"
        Me.txtPayee.LookupItemName = Nothing
        Me.txtPayee.Name = "txtPayee"
        Me.txtPayee.Size = New System.Drawing.Size(419, 24)
        Me.txtPayee.Svmc = 0
        Me.txtPayee.TabIndex = 0
        Me.txtPayee.Value = New String() {"1", "2", "3", "4"}
        Me.txtPayee.Vmc = 1
        '
        'DmsGroupControl1
        '
        Me.DmsGroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsGroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsGroupControl1.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl1.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl1.Controls.Add(Me.TabControl1)
        Me.DmsGroupControl1.Location = New System.Drawing.Point(447, 132)
        Me.DmsGroupControl1.Name = "DmsGroupControl1"
        Me.DmsGroupControl1.Padding = New System.Windows.Forms.Padding(2, 2, 2, 3)
        Me.DmsGroupControl1.Size = New System.Drawing.Size(1457, 496)
        Me.DmsGroupControl1.TabIndex = 10
        Me.DmsGroupControl1.Text = "Job Card Details"
        '
        'btnAuthoriseVhc
        '
        Me.btnAuthoriseVhc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAuthoriseVhc.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAuthoriseVhc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAuthoriseVhc.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAuthoriseVhc.Appearance.Options.UseBackColor = True
        Me.btnAuthoriseVhc.Appearance.Options.UseFont = True
        Me.btnAuthoriseVhc.Appearance.Options.UseForeColor = True
        Me.btnAuthoriseVhc.DefaultButton = False
        Me.btnAuthoriseVhc.DmsDataControl = Nothing
        Me.btnAuthoriseVhc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAuthoriseVhc.Location = New System.Drawing.Point(1269, 345)
        Me.btnAuthoriseVhc.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAuthoriseVhc.Name = "btnAuthoriseVhc"
        Me.btnAuthoriseVhc.Size = New System.Drawing.Size(140, 31)
        Me.btnAuthoriseVhc.TabIndex = 15
        Me.btnAuthoriseVhc.Text = "Authorise VHC"
        Me.btnAuthoriseVhc.UseVisualStyleBackColor = False
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Bumper"
        Me.BarButtonItem12.Hint = "Bumper Funding"
        Me.BarButtonItem12.Id = 25
        Me.BarButtonItem12.ImageOptions.Image = CType(resources.GetObject("BarButtonItem12.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem12.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem12.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Bumper"
        Me.BarButtonItem13.Hint = "Bumper Funding"
        Me.BarButtonItem13.Id = 25
        Me.BarButtonItem13.ImageOptions.Image = CType(resources.GetObject("BarButtonItem13.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem13.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem13.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Bumper"
        Me.BarButtonItem14.Hint = "Bumper Funding"
        Me.BarButtonItem14.Id = 25
        Me.BarButtonItem14.ImageOptions.Image = CType(resources.GetObject("BarButtonItem14.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem14.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem14.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "Bumper"
        Me.BarButtonItem15.Hint = "Bumper Funding"
        Me.BarButtonItem15.Id = 25
        Me.BarButtonItem15.ImageOptions.Image = CType(resources.GetObject("BarButtonItem15.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem15.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem15.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'frmWorkshopJobProcessing
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1918, 729)
        Me.Controls.Add(Me.DmsGroupControl1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmWorkshopJobProcessing.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmWorkshopJobProcessing.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MdiChildCaptionFormatString = ""
        Me.Name = "frmWorkshopJobProcessing"
        Me.Tag = ""
        Me.Text = "[BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsGroupControl1, 0)
        CType(Me.RepositoryItemHypertextLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCommunication.ResumeLayout(False)
        CType(Me.myAutoCompaniongc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.myAutoCompaniongc.ResumeLayout(False)
        Me.myAutoCompaniongc.PerformLayout()
        CType(Me.gridworkShopComHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_method, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_activitydate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_followupDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_nextAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_type, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_presentation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_demo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_px, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_offer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_financeOffer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_order, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_financeSold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_delivery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_lost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_details, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_sentTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbpVhc.ResumeLayout(False)
        Me.TbpVhc.PerformLayout()
        CType(Me.chkKlarnaAllow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabNotes.ResumeLayout(False)
        CType(Me.DmsGroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl7.ResumeLayout(False)
        CType(Me.DmsGroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl6.ResumeLayout(False)
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabHistory.ResumeLayout(False)
        CType(Me.SplitContainerControl3.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl3.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        CType(Me.DmsGroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl4.ResumeLayout(False)
        CType(Me.DmsGroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl5.ResumeLayout(False)
        Me.tabParts.ResumeLayout(False)
        CType(Me.SplitContainerControl2.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerControl2.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.GroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.tabServHist.ResumeLayout(False)
        Me.tabScheduling.ResumeLayout(False)
        CType(Me.GroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.GroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.Timing.ResumeLayout(False)
        Me.tabContact.ResumeLayout(False)
        CType(Me.DmsGroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl3.ResumeLayout(False)
        CType(Me.DmsGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl2.ResumeLayout(False)
        CType(Me.GroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.tabRequests.ResumeLayout(False)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
