Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors.Repository

Partial Class frmBranchSetup
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBranchSetup))
        Me.txtDefStartTime.WordWrap = False
        Me.DmsCheckBox13.Amc = 34
        Me.DmsCheckBox13.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.DmsDataControl = Nothing
        Me.DmsCheckBox13.enabled = True
        Me.DmsCheckBox13.FlatStyle = Nothing
        Me.DmsCheckBox13.Location = New System.Drawing.Point(5, 62)
        Me.DmsCheckBox13.Name = "DmsCheckBox13"
        Me.DmsCheckBox13.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox13.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox13.Properties.Caption = "Exclude Mandatory Mileage When Clocking Off Job"
        Me.DmsCheckBox13.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.RecordName = "Branch"
        Me.DmsCheckBox13.Size = New System.Drawing.Size(282, 19)
        Me.DmsCheckBox13.Svmc = 0
        Me.DmsCheckBox13.TabIndex = 51
        Me.DmsCheckBox13.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox13.TextImageRelation = Nothing
        Me.DmsCheckBox13.UseVisualStyleBackColor = False
        Me.DmsCheckBox13.Vmc = 0
        '
        'Label35
        '
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.ImageAlign = Nothing
        Me.Label35.Location = New System.Drawing.Point(7, 32)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(83, 13)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Min Labour Hours"
        Me.Label35.TextAlign = Nothing
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.AIPrompt = ""
        Me.DmsTextBox24.Amc = 21
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.HintText = ""
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(99, 32)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.ReadOnly = False
        Me.DmsTextBox24.RecordName = "Branch"
        Me.DmsTextBox24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox24.SelectionStart = CType(0, Object)
        Me.DmsTextBox24.Size = New System.Drawing.Size(97, 24)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 49
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox24.Vmc = 0
        Me.DmsTextBox24.WordWrap = False
        '
        'GroupControl4
        '
        Me.GroupControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl4.Appearance.Options.UseBackColor = True
        Me.GroupControl4.Controls.Add(Me.DmsCheckBox5)
        Me.GroupControl4.Controls.Add(Me.DmsCheckBox3)
        Me.GroupControl4.Controls.Add(Me.DmsCheckBox4)
        Me.GroupControl4.Location = New System.Drawing.Point(334, 15)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl4.Size = New System.Drawing.Size(292, 208)
        Me.GroupControl4.TabIndex = 33
        Me.GroupControl4.Text = "Digital Reception Settings"
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 25
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = Nothing
        Me.DmsCheckBox5.Location = New System.Drawing.Point(28, 88)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Offerer Vhc by default"
        Me.DmsCheckBox5.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.RecordName = "Branch"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(213, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 52
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 0
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 23
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = Nothing
        Me.DmsCheckBox3.Location = New System.Drawing.Point(28, 34)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Print Jobcard by default"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "Branch"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(213, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 50
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 0
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 24
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = Nothing
        Me.DmsCheckBox4.Location = New System.Drawing.Point(28, 61)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Email Jobcard by default"
        Me.DmsCheckBox4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.RecordName = "Branch"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(213, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 51
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 0
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage3.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage3.Controls.Add(Me.tabctrlMAC)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1324, 508)
        Me.XtraTabPage3.Text = "MyAutoCompanion"
        '
        'tabctrlMAC
        '
        Me.tabctrlMAC.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tabctrlMAC.AppearancePage.Header.Options.UseFont = True
        Me.tabctrlMAC.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.tabctrlMAC.AppearancePage.HeaderActive.Options.UseFont = True
        Me.tabctrlMAC.Location = New System.Drawing.Point(3, 16)
        Me.tabctrlMAC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.tabctrlMAC.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tabctrlMAC.Name = "tabctrlMAC"
        Me.tabctrlMAC.SelectedTabPage = Me.tabMACEmail
        Me.tabctrlMAC.Size = New System.Drawing.Size(1286, 491)
        Me.tabctrlMAC.TabIndex = 0
        Me.tabctrlMAC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabMACEmail, Me.tabMACSms, Me.tabMACSettings})
        '
        'tabMACEmail
        '
        Me.tabMACEmail.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabMACEmail.Appearance.PageClient.Options.UseBackColor = True
        Me.tabMACEmail.Controls.Add(Me.tblEmailFields)
        Me.tabMACEmail.Controls.Add(Me.btnMACSaveEMail)
        Me.tabMACEmail.Controls.Add(Me.DmsHTMLEmail1)
        Me.tabMACEmail.Name = "tabMACEmail"
        Me.tabMACEmail.Size = New System.Drawing.Size(1282, 450)
        Me.tabMACEmail.Text = "Email"
        '
        'tblEmailFields
        '
        Me.tblEmailFields.AllowManualSort = False
        Me.tblEmailFields.AllowMultiSelect = False
        Me.tblEmailFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblEmailFields.Appearance.Options.UseFont = True
        Me.tblEmailFields.Backcolor = System.Drawing.Color.Empty
        Me.tblEmailFields.CacheResults = False
        Me.tblEmailFields.Checked = False
        Me.tblEmailFields.Cols = 0
        Me.tblEmailFields.ColumnAutoSize = True
        Me.tblEmailFields.DmsDataControl = Nothing
        Me.tblEmailFields.Location = New System.Drawing.Point(734, 58)
        Me.tblEmailFields.Name = "tblEmailFields"
        Me.tblEmailFields.NoRefresh = False
        Me.tblEmailFields.Size = New System.Drawing.Size(211, 340)
        Me.tblEmailFields.TabIndex = 2
        Me.tblEmailFields.TableStyle = DorleVo.DmsTable.Style.SingleSelect
        '
        'btnMACSaveEMail
        '
        Me.btnMACSaveEMail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMACSaveEMail.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMACSaveEMail.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMACSaveEMail.Appearance.Options.UseBackColor = True
        Me.btnMACSaveEMail.Appearance.Options.UseBorderColor = True
        Me.btnMACSaveEMail.Appearance.Options.UseForeColor = True
        Me.btnMACSaveEMail.Appearance.Options.UseTextOptions = True
        Me.btnMACSaveEMail.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMACSaveEMail.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnMACSaveEMail.AppearanceHovered.Options.UseBackColor = True
        Me.btnMACSaveEMail.AppearanceHovered.Options.UseForeColor = True
        Me.btnMACSaveEMail.DefaultButton = False
        Me.btnMACSaveEMail.DmsDataControl = Nothing
        Me.btnMACSaveEMail.Location = New System.Drawing.Point(1189, 415)
        Me.btnMACSaveEMail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMACSaveEMail.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMACSaveEMail.Name = "btnMACSaveEMail"
        Me.btnMACSaveEMail.Size = New System.Drawing.Size(75, 23)
        Me.btnMACSaveEMail.TabIndex = 1
        Me.btnMACSaveEMail.Text = "Save Email"
        Me.btnMACSaveEMail.UseVisualStyleBackColor = False
        '
        'DmsHTMLEmail1
        '
        Me.DmsHTMLEmail1.DmsDataControl = Nothing
        Me.DmsHTMLEmail1.DmsRecordName = "AUASSIST.WELCOME.EMAIL.FIELDS"
        Me.DmsHTMLEmail1.HTMBody = "<!DOCTYPE HTML PUBLIC ""-//W3C//DTD HTML 4.0 Transitional//EN""><html><head><meta" &
    " content=""text/html; charset=unicode"" http-equiv=""Content-Type"" /></head><body b" &
    "gcolor=""#ffffff""></body></html>"
        Me.DmsHTMLEmail1.Location = New System.Drawing.Point(3, 15)
        Me.DmsHTMLEmail1.Name = "DmsHTMLEmail1"
        Me.DmsHTMLEmail1.ShowFields = False
        Me.DmsHTMLEmail1.Size = New System.Drawing.Size(973, 423)
        Me.DmsHTMLEmail1.TabIndex = 0
        '
        'tabMACSms
        '
        Me.tabMACSms.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabMACSms.Appearance.PageClient.Options.UseBackColor = True
        Me.tabMACSms.Controls.Add(Me.btnSaveMacSms)
        Me.tabMACSms.Controls.Add(Me.DmsLabel18)
        Me.tabMACSms.Controls.Add(Me.AppointmentLabelEdit1)
        Me.tabMACSms.Controls.Add(Me.txtMacSms)
        Me.tabMACSms.Controls.Add(Me.tblSmsFields)
        Me.tabMACSms.Name = "tabMACSms"
        Me.tabMACSms.Size = New System.Drawing.Size(1282, 450)
        Me.tabMACSms.Text = "SMS"
        '
        'DmsLabel18
        '
        Me.DmsLabel18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel18.ImageAlign = Nothing
        Me.DmsLabel18.Location = New System.Drawing.Point(536, 17)
        Me.DmsLabel18.Name = "DmsLabel18"
        Me.DmsLabel18.Size = New System.Drawing.Size(60, 13)
        Me.DmsLabel18.TabIndex = 6
        Me.DmsLabel18.Text = "Merge Fields"
        Me.DmsLabel18.TextAlign = Nothing
        '
        'AppointmentLabelEdit1
        '
        Me.AppointmentLabelEdit1.Location = New System.Drawing.Point(83, 84)
        Me.AppointmentLabelEdit1.MenuManager = Me.RibbonControl1
        Me.AppointmentLabelEdit1.Name = "AppointmentLabelEdit1"
        Me.AppointmentLabelEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AppointmentLabelEdit1.Size = New System.Drawing.Size(8, 20)
        Me.AppointmentLabelEdit1.TabIndex = 5
        '
        'txtMacSms
        '
        Me.txtMacSms.AIPrompt = ""
        Me.txtMacSms.Amc = 1
        Me.txtMacSms.DmsDataControl = Nothing
        Me.txtMacSms.HintText = ""
        Me.txtMacSms.IsModified = False
        Me.txtMacSms.IsSage = False
        Me.txtMacSms.Location = New System.Drawing.Point(9, 17)
        Me.txtMacSms.MultiLine = False
        Me.txtMacSms.MultiLineSeperator = "ü"
        Me.txtMacSms.Name = "txtMacSms"
        Me.txtMacSms.Padding = New System.Windows.Forms.Padding(1)
        Me.txtMacSms.Password = False
        Me.txtMacSms.ReadOnly = False
        Me.txtMacSms.RecordName = "MacSms"
        Me.txtMacSms.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMacSms.SelectionStart = CType(0, Object)
        Me.txtMacSms.Size = New System.Drawing.Size(506, 377)
        Me.txtMacSms.Svmc = 0
        Me.txtMacSms.TabIndex = 4
        Me.txtMacSms.Type = DorleVo.DmsTextBox.DataType.Ucs
        Me.txtMacSms.Vmc = 0
        Me.txtMacSms.WordWrap = False
        '
        'tblSmsFields
        '
        Me.tblSmsFields.AllowManualSort = False
        Me.tblSmsFields.AllowMultiSelect = False
        Me.tblSmsFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSmsFields.Appearance.Options.UseFont = True
        Me.tblSmsFields.Backcolor = System.Drawing.Color.Empty
        Me.tblSmsFields.CacheResults = False
        Me.tblSmsFields.Checked = False
        Me.tblSmsFields.Cols = 0
        Me.tblSmsFields.ColumnAutoSize = True
        Me.tblSmsFields.DmsDataControl = Nothing
        Me.tblSmsFields.Location = New System.Drawing.Point(536, 36)
        Me.tblSmsFields.Name = "tblSmsFields"
        Me.tblSmsFields.NoRefresh = False
        Me.tblSmsFields.Size = New System.Drawing.Size(211, 359)
        Me.tblSmsFields.TabIndex = 3
        Me.tblSmsFields.TableStyle = DorleVo.DmsTable.Style.SingleSelect
        '
        'tabMACSettings
        '
        Me.tabMACSettings.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabMACSettings.Appearance.PageClient.Options.UseBackColor = True
        Me.tabMACSettings.Controls.Add(Me.DmsCheckBox15)
        Me.tabMACSettings.Controls.Add(Me.txtMACNavAPIKey)
        Me.tabMACSettings.Controls.Add(Me.lblMACNavApiKey)
        Me.tabMACSettings.Controls.Add(Me.btnSaveMACSettings)
        Me.tabMACSettings.Name = "tabMACSettings"
        Me.tabMACSettings.PageVisible = False
        Me.tabMACSettings.Size = New System.Drawing.Size(1282, 450)
        Me.tabMACSettings.Text = "Setup"
        '
        'DmsCheckBox15
        '
        Me.DmsCheckBox15.Amc = 6
        Me.DmsCheckBox15.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox15.DmsDataControl = Nothing
        Me.DmsCheckBox15.enabled = True
        Me.DmsCheckBox15.FlatStyle = Nothing
        Me.DmsCheckBox15.Location = New System.Drawing.Point(17, 3)
        Me.DmsCheckBox15.MenuManager = Me.RibbonControl1
        Me.DmsCheckBox15.Name = "DmsCheckBox15"
        Me.DmsCheckBox15.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox15.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox15.Properties.Caption = "MyAutoCompanion On ? "
        Me.DmsCheckBox15.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgToggle1
        Me.DmsCheckBox15.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox15.Properties.ImageOptions.ImageChecked = CType(resources.GetObject("DmsCheckBox15.Properties.ImageOptions.ImageChecked"), System.Drawing.Image)
        Me.DmsCheckBox15.Properties.ImageOptions.ImageUnchecked = CType(resources.GetObject("DmsCheckBox15.Properties.ImageOptions.ImageUnchecked"), System.Drawing.Image)
        Me.DmsCheckBox15.RecordName = "MACSettings"
        Me.DmsCheckBox15.Size = New System.Drawing.Size(388, 20)
        Me.DmsCheckBox15.Svmc = 0
        Me.DmsCheckBox15.TabIndex = 9
        Me.DmsCheckBox15.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox15.TextImageRelation = Nothing
        Me.DmsCheckBox15.UseVisualStyleBackColor = False
        Me.DmsCheckBox15.Vmc = 0
        '
        'txtMACNavAPIKey
        '
        Me.txtMACNavAPIKey.AIPrompt = ""
        Me.txtMACNavAPIKey.Amc = 4
        Me.txtMACNavAPIKey.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMACNavAPIKey.DmsDataControl = Nothing
        Me.txtMACNavAPIKey.HintText = ""
        Me.txtMACNavAPIKey.IsModified = False
        Me.txtMACNavAPIKey.IsSage = False
        Me.txtMACNavAPIKey.Location = New System.Drawing.Point(17, 67)
        Me.txtMACNavAPIKey.MultiLine = False
        Me.txtMACNavAPIKey.MultiLineSeperator = "ü"
        Me.txtMACNavAPIKey.Name = "txtMACNavAPIKey"
        Me.txtMACNavAPIKey.Padding = New System.Windows.Forms.Padding(1)
        Me.txtMACNavAPIKey.Password = False
        Me.txtMACNavAPIKey.ReadOnly = False
        Me.txtMACNavAPIKey.RecordName = "MACSettings"
        Me.txtMACNavAPIKey.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMACNavAPIKey.SelectionStart = CType(0, Object)
        Me.txtMACNavAPIKey.Size = New System.Drawing.Size(388, 30)
        Me.txtMACNavAPIKey.Svmc = 0
        Me.txtMACNavAPIKey.TabIndex = 7
        Me.txtMACNavAPIKey.Type = DorleVo.DmsTextBox.DataType.Ucs
        Me.txtMACNavAPIKey.Vmc = 0
        Me.txtMACNavAPIKey.WordWrap = False
        '
        'lblMACNavApiKey
        '
        Me.lblMACNavApiKey.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMACNavApiKey.ImageAlign = Nothing
        Me.lblMACNavApiKey.Location = New System.Drawing.Point(17, 47)
        Me.lblMACNavApiKey.Name = "lblMACNavApiKey"
        Me.lblMACNavApiKey.Size = New System.Drawing.Size(88, 13)
        Me.lblMACNavApiKey.TabIndex = 3
        Me.lblMACNavApiKey.Text = "Navigator API Key"
        Me.lblMACNavApiKey.TextAlign = Nothing
        '
        'btnSaveMACSettings
        '
        Me.btnSaveMACSettings.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveMACSettings.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSaveMACSettings.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSaveMACSettings.Appearance.Options.UseBackColor = True
        Me.btnSaveMACSettings.Appearance.Options.UseBorderColor = True
        Me.btnSaveMACSettings.Appearance.Options.UseForeColor = True
        Me.btnSaveMACSettings.Appearance.Options.UseTextOptions = True
        Me.btnSaveMACSettings.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSaveMACSettings.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSaveMACSettings.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveMACSettings.AppearanceHovered.Options.UseForeColor = True
        Me.btnSaveMACSettings.DefaultButton = False
        Me.btnSaveMACSettings.DmsDataControl = Nothing
        Me.btnSaveMACSettings.Location = New System.Drawing.Point(330, 240)
        Me.btnSaveMACSettings.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSaveMACSettings.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSaveMACSettings.Name = "btnSaveMACSettings"
        Me.btnSaveMACSettings.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveMACSettings.TabIndex = 0
        Me.btnSaveMACSettings.Text = "Save"
        Me.btnSaveMACSettings.UseVisualStyleBackColor = False
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 1
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = False
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "BranchNo"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(108, 104)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PARAMETERS"
        Me.DmsLookup2.LookupItemName = "BRANCH.LIST"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(216, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 1
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'btnCreate
        '
        Me.btnCreate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCreate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCreate.Appearance.Options.UseBackColor = True
        Me.btnCreate.Appearance.Options.UseFont = True
        Me.btnCreate.Appearance.Options.UseForeColor = True
        Me.btnCreate.DefaultButton = False
        Me.btnCreate.DmsDataControl = Nothing
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreate.Location = New System.Drawing.Point(345, 105)
        Me.btnCreate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 2
        Me.btnCreate.Text = "Create"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'Dmws1
        '
        Me.Dmws1.Credentials = Nothing
        Me.Dmws1.Url = "https://www.cfhdocmail.com/LiveAPI2/DMWS.asmx"
        Me.Dmws1.UseDefaultCredentials = False
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.AIPrompt = ""
        Me.DmsTextBox32.Amc = 1
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.HintText = ""
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(9, 17)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.ReadOnly = False
        Me.DmsTextBox32.RecordName = "MacSms"
        Me.DmsTextBox32.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DmsTextBox32.SelectionStart = CType(0, Object)
        Me.DmsTextBox32.Size = New System.Drawing.Size(506, 377)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 4
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.Ucs
        Me.DmsTextBox32.Vmc = 0
        Me.DmsTextBox32.WordWrap = False
        '
        'btnSaveMacSms
        '
        Me.btnSaveMacSms.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveMacSms.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSaveMacSms.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSaveMacSms.Appearance.Options.UseBackColor = True
        Me.btnSaveMacSms.Appearance.Options.UseBorderColor = True
        Me.btnSaveMacSms.Appearance.Options.UseForeColor = True
        Me.btnSaveMacSms.Appearance.Options.UseTextOptions = True
        Me.btnSaveMacSms.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSaveMacSms.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSaveMacSms.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveMacSms.AppearanceHovered.Options.UseForeColor = True
        Me.btnSaveMacSms.DefaultButton = False
        Me.btnSaveMacSms.DmsDataControl = Nothing
        Me.btnSaveMacSms.Location = New System.Drawing.Point(782, 355)
        Me.btnSaveMacSms.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSaveMacSms.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSaveMacSms.Name = "btnSaveMacSms"
        Me.btnSaveMacSms.Size = New System.Drawing.Size(100, 40)
        Me.btnSaveMacSms.TabIndex = 7
        Me.btnSaveMacSms.Text = "Save"
        Me.btnSaveMacSms.UseVisualStyleBackColor = False
        '
        'frmBranchSetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 693)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.DmsLookup2)
        Me.Controls.Add(Me.tabMAC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmBranchSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmBranchSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmBranchSetup"
        Me.Text = "Branch Setup [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.tabMAC, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup2, 0)
        Me.Controls.SetChildIndex(Me.btnCreate, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemColorEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabMAC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMAC.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.ColorEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTheme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabParts.ResumeLayout(False)
        Me.tabParts.PerformLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSales.ResumeLayout(False)
        CType(Me.tabSalesSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSalesSettings.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GrpSalesNotification, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpSalesNotification.ResumeLayout(False)
        Me.GrpSalesNotification.PerformLayout()
        CType(Me.ChkSalesNotification.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbPageCollector.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.chkSsl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.tabHouseCharges.ResumeLayout(False)
        Me.tabHouseCharges.PerformLayout()
        Me.tabOther.ResumeLayout(False)
        Me.tabOther.PerformLayout()
        Me.tabWorkshop.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.add_makes_Checkbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrpAutoVhcSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpAutoVhcSettings.ResumeLayout(False)
        Me.GrpAutoVhcSettings.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.cbNoFitPlates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.tabctrlMAC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabctrlMAC.ResumeLayout(False)
        Me.tabMACEmail.ResumeLayout(False)
        Me.tabMACSms.ResumeLayout(False)
        Me.tabMACSms.PerformLayout()
        CType(Me.AppointmentLabelEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMACSettings.ResumeLayout(False)
        Me.tabMACSettings.PerformLayout()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
