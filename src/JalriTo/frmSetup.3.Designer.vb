Partial Class frmSetup
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetup))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DictionaryFileInfo3 As SpiceLogic.HtmlEditorControl.Domain.DesignTime.DictionaryFileInfo = New SpiceLogic.HtmlEditorControl.Domain.DesignTime.DictionaryFileInfo()
        Me.GDPR = New DorleVo.NavTabControl()
        Me.tabUserDefined = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.tableUserDefined = New DorleVo.DmsTable()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabVehicleUserDefined = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddVehicleUserDefined = New DorleVo.DmsButton()
        Me.tableVehicleUserDefined = New DorleVo.DmsTable()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tabEnquirySource = New DevExpress.XtraTab.XtraTabPage()
        Me.tabContactTypes = New DevExpress.XtraTab.XtraTabPage()
        Me.tabLostSaleTypes = New DevExpress.XtraTab.XtraTabPage()
        Me.tabLetters = New DevExpress.XtraTab.XtraTabPage()
        Me.tabDocMail = New DevExpress.XtraTab.XtraTabPage()
        Me.tabMandatoryFields = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.gdprSettingsP = New DorleVo.DmsGroupControl()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.DmsLabel21 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsLabel20 = New DorleVo.DmsLabel()
        Me.GroupControl5 = New DorleVo.DmsGroupControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.GroupControl4 = New DorleVo.DmsGroupControl()
        Me.InclVe = New System.Windows.Forms.CheckBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.DmsLabel22 = New DorleVo.DmsLabel()
        Me.iNclCus = New System.Windows.Forms.CheckBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsLabel19 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.TamplateName = New DorleVo.DmsTextBox()
        Me.lblActiveTemplate = New DorleVo.DmsLabel()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.delete = New DorleVo.DmsButton()
        Me.add_New = New DorleVo.DmsButton()
        Me.DmsLabel17 = New DorleVo.DmsLabel()
        Me.ListFollowups = New DorleVo.DmsReport()
        Me.FOLLOWUPtoolbar = New DevExpress.XtraEditors.PanelControl()
        Me.DmsLabel15 = New DorleVo.DmsLabel()
        Me.rptGroups = New DorleVo.DmsReport()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.Save = New DorleVo.DmsButton()
        Me.Days = New DorleVo.DmsTextBox()
        Me.DmsLabel14 = New DorleVo.DmsLabel()
        Me.Description = New DorleVo.DmsTextBox()
        Me.DmsLabel13 = New DorleVo.DmsLabel()
        Me.DmsLabel12 = New DorleVo.DmsLabel()
        Me.TypeFU = New DorleVo.DmsComboBox()
        Me.LMessage = New DorleVo.DmsLabel()
        Me.Fmessage = New DorleVo.DmsTextBox()
        Me.Portal = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsLabel18 = New DorleVo.DmsLabel()
        Me.DmsButton5 = New DorleVo.DmsButton()
        Me.DmsButton4 = New DorleVo.DmsButton()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.DmsLabel16 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.PortalIMG = New System.Windows.Forms.PictureBox()
        Me.EmailTempl = New DevExpress.XtraTab.XtraTabPage()
        Me.EmailEditor = New SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Fields = New System.Windows.Forms.ToolStripComboBox()
        Me.addfield = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        CType(Me.GDPR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GDPR.SuspendLayout()
        Me.tabUserDefined.SuspendLayout()
        Me.tabVehicleUserDefined.SuspendLayout()
        Me.tabMandatoryFields.SuspendLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.gdprSettingsP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gdprSettingsP.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.FOLLOWUPtoolbar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FOLLOWUPtoolbar.SuspendLayout()
        Me.Portal.SuspendLayout()
        CType(Me.PortalIMG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EmailTempl.SuspendLayout()
        Me.EmailEditor.Toolbar1.SuspendLayout()
        Me.EmailEditor.Toolbar2.SuspendLayout()
        Me.EmailEditor.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "")
        Me.imgIcons.Images.SetKeyName(2, "")
        Me.imgIcons.Images.SetKeyName(3, "")
        Me.imgIcons.Images.SetKeyName(4, "")
        Me.imgIcons.Images.SetKeyName(5, "")
        Me.imgIcons.Images.SetKeyName(6, "")
        Me.imgIcons.Images.SetKeyName(7, "")
        Me.imgIcons.Images.SetKeyName(8, "")
        Me.imgIcons.Images.SetKeyName(9, "")
        Me.imgIcons.Images.SetKeyName(10, "")
        Me.imgIcons.Images.SetKeyName(11, "")
        Me.imgIcons.Images.SetKeyName(12, "")
        Me.imgIcons.Images.SetKeyName(13, "")
        Me.imgIcons.Images.SetKeyName(14, "")
        Me.imgIcons.Images.SetKeyName(15, "")
        Me.imgIcons.Images.SetKeyName(16, "")
        Me.imgIcons.Images.SetKeyName(17, "")
        Me.imgIcons.Images.SetKeyName(18, "")
        Me.imgIcons.Images.SetKeyName(19, "")
        Me.imgIcons.Images.SetKeyName(20, "")
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        '
        'GDPR
        '
        Me.GDPR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GDPR.Location = New System.Drawing.Point(9, 9)
        Me.GDPR.Name = "GDPR"
        Me.GDPR.SelectedTabPage = Me.tabUserDefined
        Me.GDPR.Size = New System.Drawing.Size(993, 1158)
        Me.GDPR.TabIndex = 1
        Me.GDPR.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabUserDefined, Me.tabVehicleUserDefined, Me.tabEnquirySource, Me.tabContactTypes, Me.tabLostSaleTypes, Me.tabLetters, Me.tabDocMail, Me.tabMandatoryFields, Me.XtraTabPage2, Me.XtraTabPage1, Me.Portal, Me.EmailTempl})
        '
        'tabUserDefined
        '
        Me.tabUserDefined.Controls.Add(Me.btnAdd)
        Me.tabUserDefined.Controls.Add(Me.tableUserDefined)
        Me.tabUserDefined.Controls.Add(Me.Label1)
        Me.tabUserDefined.Name = "tabUserDefined"
        Me.tabUserDefined.Size = New System.Drawing.Size(987, 1130)
        Me.tabUserDefined.Text = "Customer User Defined Fields"
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.DmsDataControl = Nothing
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(584, 24)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'tableUserDefined
        '
        Me.tableUserDefined.AllowManualSort = False
        Me.tableUserDefined.AllowMultiSelect = False
        Me.tableUserDefined.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableUserDefined.Appearance.Options.UseFont = True
        Me.tableUserDefined.Backcolor = System.Drawing.Color.Empty
        Me.tableUserDefined.Checked = False
        Me.tableUserDefined.Cols = 0
        Me.tableUserDefined.ColumnAutoSize = True
        Me.tableUserDefined.DmsDataControl = Nothing
        Me.tableUserDefined.Location = New System.Drawing.Point(137, 24)
        Me.tableUserDefined.Name = "tableUserDefined"
        Me.tableUserDefined.NoRefresh = False
        Me.tableUserDefined.Size = New System.Drawing.Size(424, 168)
        Me.tableUserDefined.TabIndex = 1
        Me.tableUserDefined.TableStyle = DorleVo.DmsTable.Style.DmsDefault
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User Defined Fields"
        '
        'tabVehicleUserDefined
        '
        Me.tabVehicleUserDefined.Controls.Add(Me.btnAddVehicleUserDefined)
        Me.tabVehicleUserDefined.Controls.Add(Me.tableVehicleUserDefined)
        Me.tabVehicleUserDefined.Controls.Add(Me.Label2)
        Me.tabVehicleUserDefined.Name = "tabVehicleUserDefined"
        Me.tabVehicleUserDefined.Size = New System.Drawing.Size(987, 1088)
        Me.tabVehicleUserDefined.Text = "Vehicle User Defined Fields"
        '
        'btnAddVehicleUserDefined
        '
        Me.btnAddVehicleUserDefined.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddVehicleUserDefined.Appearance.Options.UseFont = True
        Me.btnAddVehicleUserDefined.DefaultButton = False
        Me.btnAddVehicleUserDefined.DmsDataControl = Nothing
        Me.btnAddVehicleUserDefined.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddVehicleUserDefined.Location = New System.Drawing.Point(584, 24)
        Me.btnAddVehicleUserDefined.Name = "btnAddVehicleUserDefined"
        Me.btnAddVehicleUserDefined.Size = New System.Drawing.Size(75, 23)
        Me.btnAddVehicleUserDefined.TabIndex = 9
        Me.btnAddVehicleUserDefined.Text = "Add"
        Me.btnAddVehicleUserDefined.UseVisualStyleBackColor = False
        '
        'tableVehicleUserDefined
        '
        Me.tableVehicleUserDefined.AllowManualSort = False
        Me.tableVehicleUserDefined.AllowMultiSelect = False
        Me.tableVehicleUserDefined.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableVehicleUserDefined.Appearance.Options.UseFont = True
        Me.tableVehicleUserDefined.Backcolor = System.Drawing.Color.Empty
        Me.tableVehicleUserDefined.Checked = False
        Me.tableVehicleUserDefined.Cols = 0
        Me.tableVehicleUserDefined.ColumnAutoSize = True
        Me.tableVehicleUserDefined.DmsDataControl = Nothing
        Me.tableVehicleUserDefined.Location = New System.Drawing.Point(137, 24)
        Me.tableVehicleUserDefined.Name = "tableVehicleUserDefined"
        Me.tableVehicleUserDefined.NoRefresh = False
        Me.tableVehicleUserDefined.Size = New System.Drawing.Size(424, 168)
        Me.tableVehicleUserDefined.TabIndex = 8
        Me.tableVehicleUserDefined.TableStyle = DorleVo.DmsTable.Style.DmsDefault
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(16, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 23)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "User Defined Fields"
        '
        'tabEnquirySource
        '
        Me.tabEnquirySource.Name = "tabEnquirySource"
        Me.tabEnquirySource.Size = New System.Drawing.Size(987, 1088)
        Me.tabEnquirySource.Text = "Enquiry Source"
        '
        'tabContactTypes
        '
        Me.tabContactTypes.Name = "tabContactTypes"
        Me.tabContactTypes.Size = New System.Drawing.Size(987, 1088)
        Me.tabContactTypes.Text = "Contact Types"
        '
        'tabLostSaleTypes
        '
        Me.tabLostSaleTypes.Name = "tabLostSaleTypes"
        Me.tabLostSaleTypes.Size = New System.Drawing.Size(987, 1088)
        Me.tabLostSaleTypes.Text = "Lost Sale Types"
        '
        'tabLetters
        '
        Me.tabLetters.Name = "tabLetters"
        Me.tabLetters.Size = New System.Drawing.Size(987, 1088)
        Me.tabLetters.Text = "Letters"
        '
        'tabDocMail
        '
        Me.tabDocMail.Name = "tabDocMail"
        Me.tabDocMail.Size = New System.Drawing.Size(987, 1088)
        Me.tabDocMail.Text = "Click-to-Mail Templates"
        '
        'tabMandatoryFields
        '
        Me.tabMandatoryFields.Controls.Add(Me.DmsCheckBox3)
        Me.tabMandatoryFields.Controls.Add(Me.DmsCheckBox2)
        Me.tabMandatoryFields.Controls.Add(Me.DmsCheckBox1)
        Me.tabMandatoryFields.Name = "tabMandatoryFields"
        Me.tabMandatoryFields.Size = New System.Drawing.Size(987, 1088)
        Me.tabMandatoryFields.Text = "Mandatory Fields"
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 3
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(32, 80)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox3.Properties.Caption = "Email Address"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "Mandatory"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(256, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 2
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 2
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(32, 48)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox2.Properties.Caption = "Phone No"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "Mandatory"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(256, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 1
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 1
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(32, 16)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Appearance.Options.UseForeColor = True
        Me.DmsCheckBox1.Properties.Caption = "Address"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Mandatory"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(256, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 0
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.gdprSettingsP)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(987, 1088)
        Me.XtraTabPage2.Text = "GDPR / Data cleansing Policies"
        '
        'gdprSettingsP
        '
        Me.gdprSettingsP.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.gdprSettingsP.Appearance.Options.UseBackColor = True
        Me.gdprSettingsP.Controls.Add(Me.GroupControl1)
        Me.gdprSettingsP.Controls.Add(Me.GroupControl5)
        Me.gdprSettingsP.Controls.Add(Me.GroupControl4)
        Me.gdprSettingsP.Controls.Add(Me.GroupControl3)
        Me.gdprSettingsP.Location = New System.Drawing.Point(3, 15)
        Me.gdprSettingsP.Name = "gdprSettingsP"
        Me.gdprSettingsP.Padding = New System.Windows.Forms.Padding(2)
        Me.gdprSettingsP.Size = New System.Drawing.Size(872, 490)
        Me.gdprSettingsP.TabIndex = 0
        Me.gdprSettingsP.Text = "Data Cleansing Settings"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.DmsLabel21)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox13)
        Me.GroupControl1.Controls.Add(Me.DmsLabel20)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 238)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Size = New System.Drawing.Size(413, 241)
        Me.GroupControl1.TabIndex = 5
        Me.GroupControl1.Text = "Time Settings"
        '
        'DmsLabel21
        '
        Me.DmsLabel21.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel21.Appearance.Options.UseForeColor = True
        Me.DmsLabel21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel21.ImageAlign = Nothing
        Me.DmsLabel21.Location = New System.Drawing.Point(213, 75)
        Me.DmsLabel21.Name = "DmsLabel21"
        Me.DmsLabel21.Size = New System.Drawing.Size(35, 13)
        Me.DmsLabel21.TabIndex = 56
        Me.DmsLabel21.Text = "Months"
        Me.DmsLabel21.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 11
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.HintText = ""
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(150, 70)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "GDPR"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 55
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox13.Vmc = 0
        Me.DmsTextBox13.WordWrap = False
        '
        'DmsLabel20
        '
        Me.DmsLabel20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel20.Appearance.Options.UseForeColor = True
        Me.DmsLabel20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel20.ImageAlign = Nothing
        Me.DmsLabel20.Location = New System.Drawing.Point(7, 75)
        Me.DmsLabel20.Name = "DmsLabel20"
        Me.DmsLabel20.Size = New System.Drawing.Size(128, 13)
        Me.DmsLabel20.TabIndex = 54
        Me.DmsLabel20.Text = "Run Data Cleansing Every "
        Me.DmsLabel20.TextAlign = Nothing
        '
        'GroupControl5
        '
        Me.GroupControl5.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl5.Appearance.Options.UseBackColor = True
        Me.GroupControl5.Controls.Add(Me.PanelControl4)
        Me.GroupControl5.Controls.Add(Me.PanelControl2)
        Me.GroupControl5.Location = New System.Drawing.Point(437, 238)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl5.Size = New System.Drawing.Size(413, 241)
        Me.GroupControl5.TabIndex = 4
        Me.GroupControl5.Text = "Database info"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.DmsTextBox9)
        Me.PanelControl4.Controls.Add(Me.DmsLabel9)
        Me.PanelControl4.Controls.Add(Me.DmsTextBox8)
        Me.PanelControl4.Controls.Add(Me.DmsLabel8)
        Me.PanelControl4.Controls.Add(Me.DmsTextBox5)
        Me.PanelControl4.Controls.Add(Me.DmsLabel5)
        Me.PanelControl4.Controls.Add(Me.DmsLabel11)
        Me.PanelControl4.Location = New System.Drawing.Point(210, 38)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(197, 191)
        Me.PanelControl4.TabIndex = 1
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 6
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(130, 138)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "GDPR2"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(62, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 78
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'DmsLabel9
        '
        Me.DmsLabel9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel9.Appearance.Options.UseForeColor = True
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(6, 149)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(87, 13)
        Me.DmsLabel9.TabIndex = 77
        Me.DmsLabel9.Text = "Number of deletet"
        Me.DmsLabel9.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 5
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(127, 82)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "GDPR2"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(62, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 76
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'DmsLabel8
        '
        Me.DmsLabel8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel8.Appearance.Options.UseForeColor = True
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(6, 93)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(115, 13)
        Me.DmsLabel8.TabIndex = 75
        Me.DmsLabel8.Text = "Number of No Follow Up"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 4
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(127, 26)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "GDPR2"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(62, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 74
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsLabel5
        '
        Me.DmsLabel5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel5.Appearance.Options.UseForeColor = True
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(5, 37)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(89, 13)
        Me.DmsLabel5.TabIndex = 73
        Me.DmsLabel5.Text = "Number of records"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsLabel11
        '
        Me.DmsLabel11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel11.Appearance.Options.UseForeColor = True
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(85, 5)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(46, 13)
        Me.DmsLabel11.TabIndex = 72
        Me.DmsLabel11.Text = "Customer"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.PanelControl2.Controls.Add(Me.DmsLabel10)
        Me.PanelControl2.Controls.Add(Me.DmsTextBox7)
        Me.PanelControl2.Controls.Add(Me.DmsLabel7)
        Me.PanelControl2.Controls.Add(Me.DmsTextBox6)
        Me.PanelControl2.Controls.Add(Me.DmsLabel6)
        Me.PanelControl2.Controls.Add(Me.DmsTextBox4)
        Me.PanelControl2.Controls.Add(Me.DmsLabel4)
        Me.PanelControl2.Location = New System.Drawing.Point(7, 35)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(197, 194)
        Me.PanelControl2.TabIndex = 0
        '
        'DmsLabel10
        '
        Me.DmsLabel10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel10.Appearance.Options.UseForeColor = True
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(94, 3)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(38, 13)
        Me.DmsLabel10.TabIndex = 72
        Me.DmsLabel10.Text = "Vehicles"
        Me.DmsLabel10.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 3
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(130, 141)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "GDPR2"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(62, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 71
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsLabel7
        '
        Me.DmsLabel7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel7.Appearance.Options.UseForeColor = True
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(5, 152)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(87, 13)
        Me.DmsLabel7.TabIndex = 70
        Me.DmsLabel7.Text = "Number of deletet"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 2
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(126, 85)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "GDPR2"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(62, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 69
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsLabel6
        '
        Me.DmsLabel6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel6.Appearance.Options.UseForeColor = True
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(5, 96)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(115, 13)
        Me.DmsLabel6.TabIndex = 68
        Me.DmsLabel6.Text = "Number of No Follow Up"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 1
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(130, 29)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "GDPR2"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(62, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 67
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsLabel4
        '
        Me.DmsLabel4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel4.Appearance.Options.UseForeColor = True
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(5, 40)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(89, 13)
        Me.DmsLabel4.TabIndex = 66
        Me.DmsLabel4.Text = "Number of records"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'GroupControl4
        '
        Me.GroupControl4.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl4.Appearance.Options.UseBackColor = True
        Me.GroupControl4.Controls.Add(Me.InclVe)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl4.Controls.Add(Me.DmsLabel2)
        Me.GroupControl4.Controls.Add(Me.DmsTextBox3)
        Me.GroupControl4.Controls.Add(Me.DmsLabel3)
        Me.GroupControl4.Location = New System.Drawing.Point(437, 33)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl4.Size = New System.Drawing.Size(413, 193)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Vehicle settings"
        '
        'InclVe
        '
        Me.InclVe.BackColor = System.Drawing.Color.Transparent
        Me.InclVe.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.InclVe.ForeColor = System.Drawing.Color.DarkBlue
        Me.InclVe.Location = New System.Drawing.Point(7, 160)
        Me.InclVe.Name = "InclVe"
        Me.InclVe.Size = New System.Drawing.Size(343, 28)
        Me.InclVe.TabIndex = 60
        Me.InclVe.Text = "Include No Follow Up records in Experian files"
        Me.InclVe.UseVisualStyleBackColor = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 7
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(334, 94)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "GDPR"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 59
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel2.Appearance.Options.UseForeColor = True
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(7, 99)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(314, 13)
        Me.DmsLabel2.TabIndex = 58
        Me.DmsLabel2.Text = "Number of months of no service contact to delete from customer:"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 6
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(334, 38)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "GDPR"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 57
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel3.Appearance.Options.UseForeColor = True
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(7, 41)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(311, 13)
        Me.DmsLabel3.TabIndex = 56
        Me.DmsLabel3.Text = "Number of months of no service contact to mark as no-follow up:"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl3.Appearance.BackColor2 = System.Drawing.Color.Gray
        Me.GroupControl3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.Appearance.Options.UseBorderColor = True
        Me.GroupControl3.Appearance.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.DmsTextBox14)
        Me.GroupControl3.Controls.Add(Me.DmsLabel22)
        Me.GroupControl3.Controls.Add(Me.iNclCus)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox12)
        Me.GroupControl3.Controls.Add(Me.DmsLabel19)
        Me.GroupControl3.Controls.Add(Me.DmsTextBox1)
        Me.GroupControl3.Controls.Add(Me.DmsLabel1)
        Me.GroupControl3.Controls.Add(Me.TamplateName)
        Me.GroupControl3.Controls.Add(Me.lblActiveTemplate)
        Me.GroupControl3.Location = New System.Drawing.Point(5, 33)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl3.Size = New System.Drawing.Size(413, 193)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Customer settings"
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 5
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.HintText = ""
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(321, 130)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "GDPR"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 60
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox14.Vmc = 2
        Me.DmsTextBox14.WordWrap = False
        '
        'DmsLabel22
        '
        Me.DmsLabel22.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel22.Appearance.Options.UseForeColor = True
        Me.DmsLabel22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel22.ImageAlign = Nothing
        Me.DmsLabel22.Location = New System.Drawing.Point(5, 132)
        Me.DmsLabel22.Name = "DmsLabel22"
        Me.DmsLabel22.Size = New System.Drawing.Size(203, 13)
        Me.DmsLabel22.TabIndex = 59
        Me.DmsLabel22.Text = "Number of months to delete if no invoices:"
        Me.DmsLabel22.TextAlign = Nothing
        '
        'iNclCus
        '
        Me.iNclCus.BackColor = System.Drawing.Color.Transparent
        Me.iNclCus.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.iNclCus.ForeColor = System.Drawing.Color.DarkBlue
        Me.iNclCus.Location = New System.Drawing.Point(5, 160)
        Me.iNclCus.Name = "iNclCus"
        Me.iNclCus.Size = New System.Drawing.Size(336, 28)
        Me.iNclCus.TabIndex = 58
        Me.iNclCus.Text = "Include No Follow Up records in Experian files"
        Me.iNclCus.UseVisualStyleBackColor = False
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 4
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(321, 98)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "GDPR"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 57
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox12.Vmc = 2
        Me.DmsTextBox12.WordWrap = False
        '
        'DmsLabel19
        '
        Me.DmsLabel19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel19.Appearance.Options.UseForeColor = True
        Me.DmsLabel19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel19.ImageAlign = Nothing
        Me.DmsLabel19.Location = New System.Drawing.Point(5, 100)
        Me.DmsLabel19.Name = "DmsLabel19"
        Me.DmsLabel19.Size = New System.Drawing.Size(267, 13)
        Me.DmsLabel19.TabIndex = 56
        Me.DmsLabel19.Text = "Number of months to set as no-follow up  if no invoices:"
        Me.DmsLabel19.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 5
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(323, 62)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "GDPR"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 55
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox1.Vmc = 1
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel1.Appearance.Options.UseForeColor = True
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(7, 64)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(204, 13)
        Me.DmsLabel1.TabIndex = 54
        Me.DmsLabel1.Text = "Number of months to delete if no contact :"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'TamplateName
        '
        Me.TamplateName.AIPrompt = ""
        Me.TamplateName.Amc = 4
        Me.TamplateName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TamplateName.Appearance.Options.UseFont = True
        Me.TamplateName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TamplateName.DmsDataControl = Nothing
        Me.TamplateName.HintText = ""
        Me.TamplateName.IsModified = False
        Me.TamplateName.IsSage = False
        Me.TamplateName.Location = New System.Drawing.Point(323, 28)
        Me.TamplateName.MultiLine = False
        Me.TamplateName.MultiLineSeperator = "ü"
        Me.TamplateName.Name = "TamplateName"
        Me.TamplateName.Password = False
        Me.TamplateName.RecordName = "GDPR"
        Me.TamplateName.SelectionStart = 0
        Me.TamplateName.Size = New System.Drawing.Size(54, 24)
        Me.TamplateName.Svmc = 0
        Me.TamplateName.TabIndex = 53
        Me.TamplateName.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.TamplateName.Vmc = 1
        Me.TamplateName.WordWrap = False
        '
        'lblActiveTemplate
        '
        Me.lblActiveTemplate.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblActiveTemplate.Appearance.Options.UseForeColor = True
        Me.lblActiveTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblActiveTemplate.ImageAlign = Nothing
        Me.lblActiveTemplate.Location = New System.Drawing.Point(7, 28)
        Me.lblActiveTemplate.Name = "lblActiveTemplate"
        Me.lblActiveTemplate.Size = New System.Drawing.Size(277, 13)
        Me.lblActiveTemplate.TabIndex = 52
        Me.lblActiveTemplate.Text = "Number of months of no contact to mark as no-follow up :"
        Me.lblActiveTemplate.TextAlign = Nothing
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.delete)
        Me.XtraTabPage1.Controls.Add(Me.add_New)
        Me.XtraTabPage1.Controls.Add(Me.DmsLabel17)
        Me.XtraTabPage1.Controls.Add(Me.ListFollowups)
        Me.XtraTabPage1.Controls.Add(Me.FOLLOWUPtoolbar)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(987, 1130)
        Me.XtraTabPage1.Text = "Follow Up Settings"
        '
        'delete
        '
        Me.delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.delete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delete.Appearance.Options.UseFont = True
        Me.delete.DefaultButton = False
        Me.delete.DmsDataControl = Nothing
        Me.delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.delete.Location = New System.Drawing.Point(866, 98)
        Me.delete.Name = "delete"
        Me.delete.Size = New System.Drawing.Size(97, 23)
        Me.delete.TabIndex = 69
        Me.delete.Text = "Delete"
        Me.delete.UseVisualStyleBackColor = False
        '
        'add_New
        '
        Me.add_New.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.add_New.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.add_New.Appearance.Options.UseFont = True
        Me.add_New.DefaultButton = False
        Me.add_New.DmsDataControl = Nothing
        Me.add_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.add_New.Location = New System.Drawing.Point(866, 29)
        Me.add_New.Name = "add_New"
        Me.add_New.Size = New System.Drawing.Size(97, 23)
        Me.add_New.TabIndex = 68
        Me.add_New.Text = "Add New"
        Me.add_New.UseVisualStyleBackColor = False
        '
        'DmsLabel17
        '
        Me.DmsLabel17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel17.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel17.Appearance.Options.UseFont = True
        Me.DmsLabel17.Appearance.Options.UseForeColor = True
        Me.DmsLabel17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel17.ImageAlign = Nothing
        Me.DmsLabel17.Location = New System.Drawing.Point(11, 5)
        Me.DmsLabel17.Name = "DmsLabel17"
        Me.DmsLabel17.Size = New System.Drawing.Size(96, 16)
        Me.DmsLabel17.TabIndex = 58
        Me.DmsLabel17.Text = "List of follow ups"
        Me.DmsLabel17.TextAlign = Nothing
        '
        'ListFollowups
        '
        Me.ListFollowups.AllowColumnMove = False
        Me.ListFollowups.AllowSort = True
        Me.ListFollowups.AllowUpdate = False
        Me.ListFollowups.AllowUpdateOnBlur = False
        Me.ListFollowups.AlternatingRows = True
        Me.ListFollowups.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListFollowups.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListFollowups.Appearance.Options.UseFont = True
        Me.ListFollowups.AutoFilter = True
        Me.ListFollowups.CaptionHeight = 17
        Me.ListFollowups.CollapseColor = System.Drawing.Color.Black
        Me.ListFollowups.ComboBoxSource = Nothing
        Me.ListFollowups.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListFollowups.DataMember = ""
        Me.ListFollowups.DataSource = Nothing
        Me.ListFollowups.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = Nothing
        Me.ListFollowups.DmsDataControl = DmsData1
        Me.ListFollowups.ExpandColor = System.Drawing.Color.Black
        Me.ListFollowups.ExportInProgress = False
        Me.ListFollowups.FetchRowStyles = True
        Me.ListFollowups.FilterBar = False
        Me.ListFollowups.GroupBar = False
        Me.ListFollowups.GroupByCaption = "Drag a column header here to group by that column"
        Me.ListFollowups.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Left
        Me.ListFollowups.Heading = "Aftersales Contact Workflow"
        Me.ListFollowups.Location = New System.Drawing.Point(9, 29)
        Me.ListFollowups.LookupDataSource = Nothing
        Me.ListFollowups.MainViewStyle = DorleVo.DmsReport.ViewStyles.DmsGrid
        Me.ListFollowups.MarqueeStyle = Nothing
        Me.ListFollowups.MultiSelect = False
        Me.ListFollowups.Name = "ListFollowups"
        Me.ListFollowups.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ListFollowups.ScrollTrack = False
        Me.ListFollowups.ShowSelectedCell = True
        Me.ListFollowups.Size = New System.Drawing.Size(828, 565)
        Me.ListFollowups.SourceDataView = Nothing
        Me.ListFollowups.TabIndex = 7
        Me.ListFollowups.ToolTipController = Nothing
        Me.ListFollowups.WrapCellPointer = True
        '
        'FOLLOWUPtoolbar
        '
        Me.FOLLOWUPtoolbar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FOLLOWUPtoolbar.Controls.Add(Me.DmsLabel15)
        Me.FOLLOWUPtoolbar.Controls.Add(Me.rptGroups)
        Me.FOLLOWUPtoolbar.Controls.Add(Me.DmsButton1)
        Me.FOLLOWUPtoolbar.Controls.Add(Me.Save)
        Me.FOLLOWUPtoolbar.Controls.Add(Me.Days)
        Me.FOLLOWUPtoolbar.Controls.Add(Me.DmsLabel14)
        Me.FOLLOWUPtoolbar.Controls.Add(Me.Description)
        Me.FOLLOWUPtoolbar.Controls.Add(Me.DmsLabel13)
        Me.FOLLOWUPtoolbar.Controls.Add(Me.DmsLabel12)
        Me.FOLLOWUPtoolbar.Controls.Add(Me.TypeFU)
        Me.FOLLOWUPtoolbar.Controls.Add(Me.LMessage)
        Me.FOLLOWUPtoolbar.Controls.Add(Me.Fmessage)
        Me.FOLLOWUPtoolbar.Location = New System.Drawing.Point(9, 635)
        Me.FOLLOWUPtoolbar.Name = "FOLLOWUPtoolbar"
        Me.FOLLOWUPtoolbar.Size = New System.Drawing.Size(968, 484)
        Me.FOLLOWUPtoolbar.TabIndex = 0
        Me.FOLLOWUPtoolbar.Visible = False
        '
        'DmsLabel15
        '
        Me.DmsLabel15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel15.Appearance.Options.UseFont = True
        Me.DmsLabel15.Appearance.Options.UseForeColor = True
        Me.DmsLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel15.ImageAlign = Nothing
        Me.DmsLabel15.Location = New System.Drawing.Point(772, 15)
        Me.DmsLabel15.Name = "DmsLabel15"
        Me.DmsLabel15.Size = New System.Drawing.Size(40, 16)
        Me.DmsLabel15.TabIndex = 69
        Me.DmsLabel15.Text = "Groups"
        Me.DmsLabel15.TextAlign = Nothing
        '
        'rptGroups
        '
        Me.rptGroups.AllowColumnMove = True
        Me.rptGroups.AllowSort = False
        Me.rptGroups.AllowUpdate = False
        Me.rptGroups.AllowUpdateOnBlur = False
        Me.rptGroups.AlternatingRows = False
        Me.rptGroups.Appearance.BackColor = System.Drawing.Color.LightGray
        Me.rptGroups.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptGroups.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptGroups.Appearance.Options.UseBackColor = True
        Me.rptGroups.Appearance.Options.UseBorderColor = True
        Me.rptGroups.Appearance.Options.UseFont = True
        Me.rptGroups.AutoFilter = True
        Me.rptGroups.CaptionHeight = 0
        Me.rptGroups.CollapseColor = System.Drawing.Color.Empty
        Me.rptGroups.ComboBoxSource = Nothing
        Me.rptGroups.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptGroups.DataMember = ""
        Me.rptGroups.DataSource = Nothing
        Me.rptGroups.DataView = Nothing
        DmsData2.NoEvents = False
        DmsData2.OperatingSilent = False
        DmsData2.SessionId = Nothing
        Me.rptGroups.DmsDataControl = DmsData2
        Me.rptGroups.ExpandColor = System.Drawing.Color.Empty
        Me.rptGroups.ExportInProgress = False
        Me.rptGroups.FetchRowStyles = False
        Me.rptGroups.FilterBar = False
        Me.rptGroups.GroupBar = False
        Me.rptGroups.GroupByCaption = Nothing
        Me.rptGroups.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Left
        Me.rptGroups.Heading = Nothing
        Me.rptGroups.Location = New System.Drawing.Point(664, 36)
        Me.rptGroups.LookupDataSource = Nothing
        Me.rptGroups.MainViewStyle = DorleVo.DmsReport.ViewStyles.DmsGrid
        Me.rptGroups.MarqueeStyle = Nothing
        Me.rptGroups.MultiSelect = False
        Me.rptGroups.Name = "rptGroups"
        Me.rptGroups.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptGroups.ScrollTrack = False
        Me.rptGroups.ShowSelectedCell = True
        Me.rptGroups.Size = New System.Drawing.Size(255, 161)
        Me.rptGroups.SourceDataView = Nothing
        Me.rptGroups.TabIndex = 68
        Me.rptGroups.ToolTipController = Nothing
        Me.rptGroups.WrapCellPointer = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(664, 203)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(69, 23)
        Me.DmsButton1.TabIndex = 67
        Me.DmsButton1.Text = "Cancel"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Save
        '
        Me.Save.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.Appearance.Options.UseFont = True
        Me.Save.DefaultButton = False
        Me.Save.DmsDataControl = Nothing
        Me.Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save.Location = New System.Drawing.Point(836, 203)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(83, 23)
        Me.Save.TabIndex = 66
        Me.Save.Text = "Save changes"
        Me.Save.UseVisualStyleBackColor = False
        '
        'Days
        '
        Me.Days.AIPrompt = ""
        Me.Days.Amc = 1
        Me.Days.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Days.Appearance.Options.UseFont = True
        Me.Days.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Days.DmsDataControl = Nothing
        Me.Days.HintText = ""
        Me.Days.IsModified = False
        Me.Days.IsSage = False
        Me.Days.Location = New System.Drawing.Point(378, 186)
        Me.Days.MultiLine = False
        Me.Days.MultiLineSeperator = "ü"
        Me.Days.Name = "Days"
        Me.Days.Password = False
        Me.Days.RecordName = "followup"
        Me.Days.SelectionStart = 0
        Me.Days.Size = New System.Drawing.Size(110, 24)
        Me.Days.Svmc = 0
        Me.Days.TabIndex = 65
        Me.Days.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.Days.Vmc = 3
        Me.Days.WordWrap = False
        '
        'DmsLabel14
        '
        Me.DmsLabel14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel14.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel14.Appearance.Options.UseFont = True
        Me.DmsLabel14.Appearance.Options.UseForeColor = True
        Me.DmsLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel14.ImageAlign = Nothing
        Me.DmsLabel14.Location = New System.Drawing.Point(378, 164)
        Me.DmsLabel14.Name = "DmsLabel14"
        Me.DmsLabel14.Size = New System.Drawing.Size(48, 16)
        Me.DmsLabel14.TabIndex = 64
        Me.DmsLabel14.Text = "+ - Days"
        Me.DmsLabel14.TextAlign = Nothing
        '
        'Description
        '
        Me.Description.AIPrompt = ""
        Me.Description.Amc = 1
        Me.Description.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Description.Appearance.Options.UseFont = True
        Me.Description.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Description.DmsDataControl = Nothing
        Me.Description.HintText = ""
        Me.Description.IsModified = False
        Me.Description.IsSage = False
        Me.Description.Location = New System.Drawing.Point(378, 112)
        Me.Description.MultiLine = False
        Me.Description.MultiLineSeperator = "ü"
        Me.Description.Name = "Description"
        Me.Description.Password = False
        Me.Description.RecordName = "followup"
        Me.Description.SelectionStart = 0
        Me.Description.Size = New System.Drawing.Size(268, 24)
        Me.Description.Svmc = 0
        Me.Description.TabIndex = 63
        Me.Description.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.Description.Vmc = 2
        Me.Description.WordWrap = False
        '
        'DmsLabel13
        '
        Me.DmsLabel13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel13.Appearance.Options.UseFont = True
        Me.DmsLabel13.Appearance.Options.UseForeColor = True
        Me.DmsLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel13.ImageAlign = Nothing
        Me.DmsLabel13.Location = New System.Drawing.Point(378, 90)
        Me.DmsLabel13.Name = "DmsLabel13"
        Me.DmsLabel13.Size = New System.Drawing.Size(63, 16)
        Me.DmsLabel13.TabIndex = 62
        Me.DmsLabel13.Text = "Description"
        Me.DmsLabel13.TextAlign = Nothing
        '
        'DmsLabel12
        '
        Me.DmsLabel12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel12.Appearance.Options.UseFont = True
        Me.DmsLabel12.Appearance.Options.UseForeColor = True
        Me.DmsLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel12.ImageAlign = Nothing
        Me.DmsLabel12.Location = New System.Drawing.Point(382, 27)
        Me.DmsLabel12.Name = "DmsLabel12"
        Me.DmsLabel12.Size = New System.Drawing.Size(111, 16)
        Me.DmsLabel12.TabIndex = 61
        Me.DmsLabel12.Text = "Types of follow ups"
        Me.DmsLabel12.TextAlign = Nothing
        '
        'TypeFU
        '
        Me.TypeFU.Amc = 1
        Me.TypeFU.DmsDataControl = Nothing
        Me.TypeFU.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeFU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeFU.ForeColor = System.Drawing.Color.Blue
        Me.TypeFU.FormattingEnabled = True
        Me.TypeFU.Items.AddRange(New Object() {"Delivery Date", "Warranty Expiry Date", "Finance Expiry Date", "Service Plan Expiry Date"})
        Me.TypeFU.Location = New System.Drawing.Point(378, 49)
        Me.TypeFU.Name = "TypeFU"
        Me.TypeFU.RecordName = ""
        Me.TypeFU.Size = New System.Drawing.Size(205, 21)
        Me.TypeFU.Svmc = 0
        Me.TypeFU.TabIndex = 60
        Me.TypeFU.Vmc = 0
        '
        'LMessage
        '
        Me.LMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LMessage.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LMessage.Appearance.Options.UseFont = True
        Me.LMessage.Appearance.Options.UseForeColor = True
        Me.LMessage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LMessage.ImageAlign = Nothing
        Me.LMessage.Location = New System.Drawing.Point(49, 27)
        Me.LMessage.Name = "LMessage"
        Me.LMessage.Size = New System.Drawing.Size(50, 16)
        Me.LMessage.TabIndex = 57
        Me.LMessage.Text = "Message"
        Me.LMessage.TextAlign = Nothing
        '
        'Fmessage
        '
        Me.Fmessage.AIPrompt = ""
        Me.Fmessage.Amc = 1
        Me.Fmessage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fmessage.Appearance.Options.UseFont = True
        Me.Fmessage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Fmessage.DmsDataControl = Nothing
        Me.Fmessage.HintText = ""
        Me.Fmessage.IsModified = False
        Me.Fmessage.IsSage = False
        Me.Fmessage.Location = New System.Drawing.Point(49, 49)
        Me.Fmessage.MultiLine = True
        Me.Fmessage.MultiLineSeperator = "ü"
        Me.Fmessage.Name = "Fmessage"
        Me.Fmessage.Password = False
        Me.Fmessage.RecordName = "followup"
        Me.Fmessage.SelectionStart = 0
        Me.Fmessage.Size = New System.Drawing.Size(316, 161)
        Me.Fmessage.Svmc = 0
        Me.Fmessage.TabIndex = 56
        Me.Fmessage.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.Fmessage.Vmc = 4
        Me.Fmessage.WordWrap = False
        '
        'Portal
        '
        Me.Portal.Controls.Add(Me.DmsTextBox11)
        Me.Portal.Controls.Add(Me.DmsLabel18)
        Me.Portal.Controls.Add(Me.DmsButton5)
        Me.Portal.Controls.Add(Me.DmsButton4)
        Me.Portal.Controls.Add(Me.DmsButton3)
        Me.Portal.Controls.Add(Me.DmsLabel16)
        Me.Portal.Controls.Add(Me.DmsTextBox10)
        Me.Portal.Controls.Add(Me.DmsButton2)
        Me.Portal.Controls.Add(Me.PortalIMG)
        Me.Portal.Name = "Portal"
        Me.Portal.Size = New System.Drawing.Size(987, 1088)
        Me.Portal.Text = "Web Portal Settings"
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 1
        Me.DmsTextBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(379, 176)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "Portal"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(593, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 76
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox11.Vmc = 0
        Me.DmsTextBox11.WordWrap = False
        '
        'DmsLabel18
        '
        Me.DmsLabel18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel18.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel18.Appearance.Options.UseFont = True
        Me.DmsLabel18.Appearance.Options.UseForeColor = True
        Me.DmsLabel18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel18.ImageAlign = Nothing
        Me.DmsLabel18.Location = New System.Drawing.Point(379, 154)
        Me.DmsLabel18.Name = "DmsLabel18"
        Me.DmsLabel18.Size = New System.Drawing.Size(25, 16)
        Me.DmsLabel18.TabIndex = 75
        Me.DmsLabel18.Text = "Title"
        Me.DmsLabel18.TextAlign = Nothing
        '
        'DmsButton5
        '
        Me.DmsButton5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton5.Appearance.Options.UseFont = True
        Me.DmsButton5.DefaultButton = False
        Me.DmsButton5.DmsDataControl = Nothing
        Me.DmsButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton5.Location = New System.Drawing.Point(22, 458)
        Me.DmsButton5.Name = "DmsButton5"
        Me.DmsButton5.Size = New System.Drawing.Size(97, 23)
        Me.DmsButton5.TabIndex = 74
        Me.DmsButton5.Text = "Save && Test portal"
        Me.DmsButton5.UseVisualStyleBackColor = False
        '
        'DmsButton4
        '
        Me.DmsButton4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton4.Appearance.Options.UseFont = True
        Me.DmsButton4.DefaultButton = False
        Me.DmsButton4.DmsDataControl = Nothing
        Me.DmsButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton4.Location = New System.Drawing.Point(874, 458)
        Me.DmsButton4.Name = "DmsButton4"
        Me.DmsButton4.Size = New System.Drawing.Size(97, 23)
        Me.DmsButton4.TabIndex = 73
        Me.DmsButton4.Text = "Save changes"
        Me.DmsButton4.UseVisualStyleBackColor = False
        '
        'DmsButton3
        '
        Me.DmsButton3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton3.Appearance.Options.UseFont = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.DmsDataControl = Nothing
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(652, 458)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(97, 23)
        Me.DmsButton3.TabIndex = 72
        Me.DmsButton3.Text = "Cancel"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'DmsLabel16
        '
        Me.DmsLabel16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel16.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.DmsLabel16.Appearance.Options.UseFont = True
        Me.DmsLabel16.Appearance.Options.UseForeColor = True
        Me.DmsLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel16.ImageAlign = Nothing
        Me.DmsLabel16.Location = New System.Drawing.Point(22, 289)
        Me.DmsLabel16.Name = "DmsLabel16"
        Me.DmsLabel16.Size = New System.Drawing.Size(331, 16)
        Me.DmsLabel16.TabIndex = 71
        Me.DmsLabel16.Text = "Main text on the portal (for the field of name use /NAME/)"
        Me.DmsLabel16.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 2
        Me.DmsTextBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(22, 311)
        Me.DmsTextBox10.MultiLine = True
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "Portal"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(950, 120)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 70
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(379, 29)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(97, 23)
        Me.DmsButton2.TabIndex = 69
        Me.DmsButton2.Text = "Change logo"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'PortalIMG
        '
        Me.PortalIMG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PortalIMG.Location = New System.Drawing.Point(22, 29)
        Me.PortalIMG.Name = "PortalIMG"
        Me.PortalIMG.Size = New System.Drawing.Size(340, 233)
        Me.PortalIMG.TabIndex = 0
        Me.PortalIMG.TabStop = False
        '
        'EmailTempl
        '
        Me.EmailTempl.Controls.Add(Me.EmailEditor)
        Me.EmailTempl.Name = "EmailTempl"
        Me.EmailTempl.Size = New System.Drawing.Size(987, 1088)
        Me.EmailTempl.Text = "Default Email template "
        '
        'EmailEditor
        '
        Me.EmailEditor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EmailEditor.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.EmailEditor.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.EmailEditor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.EmailEditor.BtnAlignCenter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnAlignCenter.Image = CType(resources.GetObject("EmailEditor.BtnAlignCenter.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnAlignCenter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnAlignCenter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnAlignCenter.Name = "_factoryBtnAlignCenter"
        Me.EmailEditor.BtnAlignCenter.Size = New System.Drawing.Size(26, 26)
        Me.EmailEditor.BtnAlignCenter.Text = "Align Centre"
        Me.EmailEditor.BtnAlignLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnAlignLeft.Image = CType(resources.GetObject("EmailEditor.BtnAlignLeft.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnAlignLeft.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnAlignLeft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnAlignLeft.Name = "_factoryBtnAlignLeft"
        Me.EmailEditor.BtnAlignLeft.Size = New System.Drawing.Size(26, 26)
        Me.EmailEditor.BtnAlignLeft.Text = "Align Left"
        Me.EmailEditor.BtnAlignRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnAlignRight.Image = CType(resources.GetObject("EmailEditor.BtnAlignRight.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnAlignRight.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnAlignRight.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnAlignRight.Name = "_factoryBtnAlignRight"
        Me.EmailEditor.BtnAlignRight.Size = New System.Drawing.Size(26, 26)
        Me.EmailEditor.BtnAlignRight.Text = "Align Right"
        Me.EmailEditor.BtnBodyStyle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnBodyStyle.Image = CType(resources.GetObject("EmailEditor.BtnBodyStyle.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnBodyStyle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnBodyStyle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnBodyStyle.Name = "_factoryBtnBodyStyle"
        Me.EmailEditor.BtnBodyStyle.Size = New System.Drawing.Size(27, 26)
        Me.EmailEditor.BtnBodyStyle.Text = "Document Style "
        Me.EmailEditor.BtnBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnBold.Image = CType(resources.GetObject("EmailEditor.BtnBold.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnBold.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnBold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnBold.Name = "_factoryBtnBold"
        Me.EmailEditor.BtnBold.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnBold.Text = "Bold"
        Me.EmailEditor.BtnCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnCopy.Image = CType(resources.GetObject("EmailEditor.BtnCopy.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnCopy.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnCopy.Name = "_factoryBtnCopy"
        Me.EmailEditor.BtnCopy.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnCopy.Text = "Copy"
        Me.EmailEditor.BtnCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnCut.Image = CType(resources.GetObject("EmailEditor.BtnCut.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnCut.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnCut.Name = "_factoryBtnCut"
        Me.EmailEditor.BtnCut.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnCut.Text = "Cut"
        Me.EmailEditor.BtnFontColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnFontColor.Image = CType(resources.GetObject("EmailEditor.BtnFontColor.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnFontColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnFontColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnFontColor.Name = "_factoryBtnFontColor"
        Me.EmailEditor.BtnFontColor.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnFontColor.Text = "Apply Font Color"
        Me.EmailEditor.BtnFormatRedo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnFormatRedo.Image = CType(resources.GetObject("EmailEditor.BtnFormatRedo.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnFormatRedo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnFormatRedo.Name = "_factoryBtnRedo"
        Me.EmailEditor.BtnFormatRedo.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnFormatRedo.Text = "Redo"
        Me.EmailEditor.BtnFormatReset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnFormatReset.Image = CType(resources.GetObject("EmailEditor.BtnFormatReset.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnFormatReset.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnFormatReset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnFormatReset.Name = "_factoryBtnFormatReset"
        Me.EmailEditor.BtnFormatReset.Size = New System.Drawing.Size(34, 26)
        Me.EmailEditor.BtnFormatReset.Text = "Remove Format"
        Me.EmailEditor.BtnFormatUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnFormatUndo.Image = CType(resources.GetObject("EmailEditor.BtnFormatUndo.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnFormatUndo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnFormatUndo.Name = "_factoryBtnUndo"
        Me.EmailEditor.BtnFormatUndo.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnFormatUndo.Text = "Undo"
        Me.EmailEditor.BtnHighlightColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnHighlightColor.Image = CType(resources.GetObject("EmailEditor.BtnHighlightColor.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnHighlightColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnHighlightColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnHighlightColor.Name = "_factoryBtnHighlightColor"
        Me.EmailEditor.BtnHighlightColor.Size = New System.Drawing.Size(27, 26)
        Me.EmailEditor.BtnHighlightColor.Text = "Apply Highlight Color"
        Me.EmailEditor.BtnHorizontalRule.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnHorizontalRule.Image = CType(resources.GetObject("EmailEditor.BtnHorizontalRule.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnHorizontalRule.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnHorizontalRule.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnHorizontalRule.Name = "_factoryBtnHorizontalRule"
        Me.EmailEditor.BtnHorizontalRule.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnHorizontalRule.Text = "Insert Horizontal Rule"
        Me.EmailEditor.BtnHyperlink.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnHyperlink.Image = CType(resources.GetObject("EmailEditor.BtnHyperlink.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnHyperlink.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnHyperlink.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnHyperlink.Name = "_factoryBtnHyperlink"
        Me.EmailEditor.BtnHyperlink.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnHyperlink.Text = "Hyperlink"
        Me.EmailEditor.BtnImage.AccessibleName = "_factoryBtnImage"
        Me.EmailEditor.BtnImage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnImage.Image = CType(resources.GetObject("EmailEditor.BtnImage.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnImage.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnImage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnImage.Name = "_factoryBtnImage"
        Me.EmailEditor.BtnImage.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnImage.Text = "Image"
        Me.EmailEditor.BtnIndent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnIndent.Image = CType(resources.GetObject("EmailEditor.BtnIndent.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnIndent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnIndent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnIndent.Name = "_factoryBtnIndent"
        Me.EmailEditor.BtnIndent.Size = New System.Drawing.Size(27, 26)
        Me.EmailEditor.BtnIndent.Text = "Indent"
        Me.EmailEditor.BtnInsertYouTubeVideo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnInsertYouTubeVideo.Image = CType(resources.GetObject("EmailEditor.BtnInsertYouTubeVideo.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnInsertYouTubeVideo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnInsertYouTubeVideo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnInsertYouTubeVideo.Name = "_factoryBtnInsertYouTubeVideo"
        Me.EmailEditor.BtnInsertYouTubeVideo.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnInsertYouTubeVideo.Text = "Insert YouTube Video"
        Me.EmailEditor.BtnItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnItalic.Image = CType(resources.GetObject("EmailEditor.BtnItalic.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnItalic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnItalic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnItalic.Name = "_factoryBtnItalic"
        Me.EmailEditor.BtnItalic.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnItalic.Text = "Italic"
        Me.EmailEditor.BtnNew.AccessibleName = "_factoryBtnNew"
        Me.EmailEditor.BtnNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnNew.Image = CType(resources.GetObject("EmailEditor.BtnNew.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnNew.Name = "_factoryBtnNew"
        Me.EmailEditor.BtnNew.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnNew.Text = "New"
        Me.EmailEditor.BtnOpen.AccessibleName = "_factoryBtnOpen"
        Me.EmailEditor.BtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnOpen.Image = CType(resources.GetObject("EmailEditor.BtnOpen.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnOpen.Name = "_factoryBtnOpen"
        Me.EmailEditor.BtnOpen.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnOpen.Text = "Open"
        Me.EmailEditor.BtnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnOrderedList.Image = CType(resources.GetObject("EmailEditor.BtnOrderedList.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnOrderedList.Name = "_factoryBtnOrderedList"
        Me.EmailEditor.BtnOrderedList.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnOrderedList.Text = "Numbered List"
        Me.EmailEditor.BtnOutdent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnOutdent.Image = CType(resources.GetObject("EmailEditor.BtnOutdent.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnOutdent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnOutdent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnOutdent.Name = "_factoryBtnOutdent"
        Me.EmailEditor.BtnOutdent.Size = New System.Drawing.Size(27, 26)
        Me.EmailEditor.BtnOutdent.Text = "Outdent"
        Me.EmailEditor.BtnPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnPaste.Image = CType(resources.GetObject("EmailEditor.BtnPaste.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnPaste.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnPaste.Name = "_factoryBtnPaste"
        Me.EmailEditor.BtnPaste.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnPaste.Text = "Paste"
        Me.EmailEditor.BtnPasteFromMSWord.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnPasteFromMSWord.Image = CType(resources.GetObject("EmailEditor.BtnPasteFromMSWord.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnPasteFromMSWord.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnPasteFromMSWord.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnPasteFromMSWord.Name = "_factoryBtnPasteFromMSWord"
        Me.EmailEditor.BtnPasteFromMSWord.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnPasteFromMSWord.Text = "Paste the Content that you Copied from MS Word"
        Me.EmailEditor.BtnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnPrint.Image = CType(resources.GetObject("EmailEditor.BtnPrint.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnPrint.Name = "_factoryBtnPrint"
        Me.EmailEditor.BtnPrint.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnPrint.Text = "Print"
        Me.EmailEditor.BtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnSave.Image = CType(resources.GetObject("EmailEditor.BtnSave.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnSave.Name = "_factoryBtnSave"
        Me.EmailEditor.BtnSave.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnSave.Text = "Save"
        Me.EmailEditor.BtnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnSearch.Image = CType(resources.GetObject("EmailEditor.BtnSearch.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnSearch.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnSearch.Name = "_factoryBtnSearch"
        Me.EmailEditor.BtnSearch.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnSearch.Text = "Search"
        Me.EmailEditor.BtnSpellCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnSpellCheck.Image = CType(resources.GetObject("EmailEditor.BtnSpellCheck.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnSpellCheck.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnSpellCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnSpellCheck.Name = "_factoryBtnSpellCheck"
        Me.EmailEditor.BtnSpellCheck.Size = New System.Drawing.Size(26, 26)
        Me.EmailEditor.BtnSpellCheck.Text = "Check Spelling"
        Me.EmailEditor.BtnStrikeThrough.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnStrikeThrough.Image = CType(resources.GetObject("EmailEditor.BtnStrikeThrough.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnStrikeThrough.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnStrikeThrough.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnStrikeThrough.Name = "_factoryBtnStrikeThrough"
        Me.EmailEditor.BtnStrikeThrough.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnStrikeThrough.Text = "Strike Thru"
        Me.EmailEditor.BtnSubscript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnSubscript.Image = CType(resources.GetObject("EmailEditor.BtnSubscript.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnSubscript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnSubscript.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnSubscript.Name = "_factoryBtnSubscript"
        Me.EmailEditor.BtnSubscript.Size = New System.Drawing.Size(27, 26)
        Me.EmailEditor.BtnSubscript.Text = "Subscript"
        Me.EmailEditor.BtnSuperScript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnSuperScript.Image = CType(resources.GetObject("EmailEditor.BtnSuperScript.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnSuperScript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnSuperScript.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnSuperScript.Name = "_factoryBtnSuperScript"
        Me.EmailEditor.BtnSuperScript.Size = New System.Drawing.Size(27, 26)
        Me.EmailEditor.BtnSuperScript.Text = "Superscript"
        Me.EmailEditor.BtnSymbol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnSymbol.Image = CType(resources.GetObject("EmailEditor.BtnSymbol.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnSymbol.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnSymbol.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnSymbol.Name = "_factoryBtnSymbol"
        Me.EmailEditor.BtnSymbol.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnSymbol.Text = "Insert Symbols"
        Me.EmailEditor.BtnTable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnTable.Image = CType(resources.GetObject("EmailEditor.BtnTable.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnTable.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnTable.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnTable.Name = "_factoryBtnTable"
        Me.EmailEditor.BtnTable.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnTable.Text = "Table"
        Me.EmailEditor.BtnUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnUnderline.Image = CType(resources.GetObject("EmailEditor.BtnUnderline.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnUnderline.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnUnderline.Name = "_factoryBtnUnderline"
        Me.EmailEditor.BtnUnderline.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnUnderline.Text = "Underline"
        Me.EmailEditor.BtnUnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnUnOrderedList.Image = CType(resources.GetObject("EmailEditor.BtnUnOrderedList.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnUnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnUnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnUnOrderedList.Name = "_factoryBtnUnOrderedList"
        Me.EmailEditor.BtnUnOrderedList.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnUnOrderedList.Text = "Bullet List"
        Me.EmailEditor.CmbFontName.AddSystemFonts = True
        Me.EmailEditor.CmbFontName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EmailEditor.CmbFontName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EmailEditor.CmbFontName.MaxDropDownItems = 17
        Me.EmailEditor.CmbFontName.Name = "_factoryCmbFontName"
        Me.EmailEditor.CmbFontName.Size = New System.Drawing.Size(125, 29)
        Me.EmailEditor.CmbFontName.Text = "Times New Roman"
        Me.EmailEditor.CmbFontSize.Name = "_factoryCmbFontSize"
        Me.EmailEditor.CmbFontSize.Size = New System.Drawing.Size(75, 29)
        Me.EmailEditor.CmbFontSize.Text = "12pt"
        Me.EmailEditor.CmbTitleInsert.Name = "_factoryCmbTitleInsert"
        Me.EmailEditor.CmbTitleInsert.Size = New System.Drawing.Size(100, 29)
        Me.EmailEditor.DocumentHtml = "<!DOCTYPE HTML PUBLIC ""-//W3C//DTD HTML 4.0 Transitional//EN"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<html><head>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<" &
    "meta content=""text/html; charset=unicode"" http-equiv=""Content-Type"" />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</hea" &
    "d>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<body bgcolor=""#ffffff""></body></html>"
        Me.EmailEditor.EditorContextMenuStrip = Nothing
        Me.EmailEditor.HeaderStyleContentElementID = "page_style"
        Me.EmailEditor.HorizontalScroll = Nothing
        Me.EmailEditor.Location = New System.Drawing.Point(13, 16)
        Me.EmailEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.EmailEditor.Name = "EmailEditor"
        Me.EmailEditor.Options.ConvertFileUrlsToLocalPaths = True
        Me.EmailEditor.Options.CustomDOCTYPE = Nothing
        Me.EmailEditor.Options.DisableEditorRightClick = True
        Me.EmailEditor.Options.FooterTagNavigatorFont = Nothing
        Me.EmailEditor.Options.FooterTagNavigatorTextColor = System.Drawing.Color.Teal
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.ConnectionMode = SpiceLogic.HtmlEditorControl.Domain.BOs.UserOptions.FTPSettings.ConnectionModes.Default
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.Host = Nothing
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.Password = Nothing
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.Port = CType(Nothing, System.Nullable(Of Integer))
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.RemoteFolderPath = Nothing
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.Timeout = 4000
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.UrlOfTheRemoteFolderPath = Nothing
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.UserName = Nothing
        Me.EmailEditor.Options.PasteImageFromClipboardBehavior = SpiceLogic.HtmlEditorControl.Domain.BOs.UserOptions.UserOption.ImageStorage.Default
        Me.EmailEditor.Size = New System.Drawing.Size(956, 1055)
        Me.EmailEditor.SpellCheckOptions.CurlyUnderlineImageFilePath = Nothing
        DictionaryFileInfo3.AffixFilePath = Nothing
        DictionaryFileInfo3.DictionaryFilePath = Nothing
        DictionaryFileInfo3.EnableUserDictionary = True
        DictionaryFileInfo3.UserDictionaryFilePath = Nothing
        Me.EmailEditor.SpellCheckOptions.DictionaryFile = DictionaryFileInfo3
        Me.EmailEditor.SpellCheckOptions.NHunspellDllFolderPath = Nothing
        Me.EmailEditor.SpellCheckOptions.WaitAlertMessage = "Searching next messpelled word..... (please wait)"
        Me.EmailEditor.TabIndex = 48
        Me.EmailEditor.TlstrpSeparator1.Name = "_toolStripSeparator1"
        Me.EmailEditor.TlstrpSeparator1.Size = New System.Drawing.Size(6, 29)
        Me.EmailEditor.TlstrpSeparator2.Name = "_toolStripSeparator2"
        Me.EmailEditor.TlstrpSeparator2.Size = New System.Drawing.Size(6, 29)
        Me.EmailEditor.TlstrpSeparator3.Name = "_toolStripSeparator3"
        Me.EmailEditor.TlstrpSeparator3.Size = New System.Drawing.Size(6, 29)
        Me.EmailEditor.TlstrpSeparator4.Name = "_toolStripSeparator4"
        Me.EmailEditor.TlstrpSeparator4.Size = New System.Drawing.Size(6, 29)
        Me.EmailEditor.TlstrpSeparator5.Name = "_toolStripSeparator5"
        Me.EmailEditor.TlstrpSeparator5.Size = New System.Drawing.Size(6, 29)
        Me.EmailEditor.TlstrpSeparator6.Name = "_toolStripSeparator6"
        Me.EmailEditor.TlstrpSeparator6.Size = New System.Drawing.Size(6, 29)
        Me.EmailEditor.TlstrpSeparator7.Name = "_toolStripSeparator7"
        Me.EmailEditor.TlstrpSeparator7.Size = New System.Drawing.Size(6, 29)
        Me.EmailEditor.TlstrpSeparator8.Name = "_toolStripSeparator8"
        Me.EmailEditor.TlstrpSeparator8.Size = New System.Drawing.Size(6, 29)
        Me.EmailEditor.TlstrpSeparator9.Name = "_toolStripSeparator9"
        Me.EmailEditor.TlstrpSeparator9.Size = New System.Drawing.Size(6, 29)
        Me.EmailEditor.Toolbar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.EmailEditor.Toolbar1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.EmailEditor.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmailEditor.BtnNew, Me.EmailEditor.BtnOpen, Me.EmailEditor.BtnSave, Me.EmailEditor.TlstrpSeparator1, Me.EmailEditor.CmbFontName, Me.EmailEditor.CmbFontSize, Me.EmailEditor.TlstrpSeparator2, Me.EmailEditor.BtnCut, Me.EmailEditor.BtnCopy, Me.EmailEditor.BtnPaste, Me.EmailEditor.BtnPasteFromMSWord, Me.EmailEditor.TlstrpSeparator3, Me.EmailEditor.BtnBold, Me.EmailEditor.BtnItalic, Me.EmailEditor.BtnUnderline, Me.EmailEditor.TlstrpSeparator4, Me.EmailEditor.BtnFormatReset, Me.EmailEditor.BtnFormatUndo, Me.EmailEditor.BtnFormatRedo, Me.EmailEditor.BtnPrint, Me.EmailEditor.BtnSpellCheck, Me.EmailEditor.BtnSearch, Me.ToolStripSeparator1})
        Me.EmailEditor.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.EmailEditor.Toolbar1.Name = "WinFormHtmlEditor_Toolbar1"
        Me.EmailEditor.Toolbar1.Size = New System.Drawing.Size(956, 29)
        Me.EmailEditor.Toolbar1.TabIndex = 0
        Me.EmailEditor.Toolbar2.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.EmailEditor.Toolbar2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.EmailEditor.Toolbar2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmailEditor.BtnImage, Me.EmailEditor.CmbTitleInsert, Me.EmailEditor.BtnHighlightColor, Me.EmailEditor.BtnFontColor, Me.EmailEditor.TlstrpSeparator5, Me.EmailEditor.BtnHyperlink, Me.EmailEditor.BtnInsertYouTubeVideo, Me.EmailEditor.BtnTable, Me.EmailEditor.BtnSymbol, Me.EmailEditor.BtnHorizontalRule, Me.EmailEditor.TlstrpSeparator6, Me.EmailEditor.BtnOrderedList, Me.EmailEditor.BtnUnOrderedList, Me.EmailEditor.TlstrpSeparator7, Me.EmailEditor.BtnAlignLeft, Me.EmailEditor.BtnAlignCenter, Me.EmailEditor.BtnAlignRight, Me.EmailEditor.TlstrpSeparator8, Me.EmailEditor.BtnOutdent, Me.EmailEditor.BtnIndent, Me.EmailEditor.TlstrpSeparator9, Me.EmailEditor.BtnStrikeThrough, Me.EmailEditor.BtnSuperScript, Me.EmailEditor.BtnSubscript, Me.EmailEditor.BtnBodyStyle, Me.ToolStripSeparator2, Me.Fields, Me.addfield, Me.ToolStripButton1})
        Me.EmailEditor.Toolbar2.Location = New System.Drawing.Point(0, 29)
        Me.EmailEditor.Toolbar2.Name = "WinFormHtmlEditor_Toolbar2"
        Me.EmailEditor.Toolbar2.Size = New System.Drawing.Size(956, 29)
        Me.EmailEditor.Toolbar2.TabIndex = 0
        Me.EmailEditor.ToolbarContextMenuStrip = Nothing
        Me.EmailEditor.ToolbarFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.EmailEditor.ToolbarFooter.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.EmailEditor.ToolbarFooter.Location = New System.Drawing.Point(0, 543)
        Me.EmailEditor.ToolbarFooter.Name = "WinFormHtmlEditor_ToolbarFooter"
        Me.EmailEditor.ToolbarFooter.Size = New System.Drawing.Size(1089, 27)
        Me.EmailEditor.ToolbarFooter.TabIndex = 7
        Me.EmailEditor.ToolbarFooter.Visible = False
        Me.EmailEditor.VerticalScroll = Nothing
        Me.EmailEditor.z__ignore = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 29)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 29)
        '
        'Fields
        '
        Me.Fields.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Fields.Name = "Fields"
        Me.Fields.Size = New System.Drawing.Size(121, 29)
        Me.Fields.Visible = False
        '
        'addfield
        '
        Me.addfield.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.addfield.Image = CType(resources.GetObject("addfield.Image"), System.Drawing.Image)
        Me.addfield.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.addfield.Name = "addfield"
        Me.addfield.Size = New System.Drawing.Size(61, 26)
        Me.addfield.Text = "Add Field"
        Me.addfield.Visible = False
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(24, 26)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.MenuItem1.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "Exit"
        '
        'frmSetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1014, 1198)
        Me.Controls.Add(Me.GDPR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmSetup"
        Me.Text = "Setup Marketing"
        Me.Controls.SetChildIndex(Me.GDPR, 0)
        CType(Me.GDPR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GDPR.ResumeLayout(False)
        Me.tabUserDefined.ResumeLayout(False)
        Me.tabVehicleUserDefined.ResumeLayout(False)
        Me.tabMandatoryFields.ResumeLayout(False)
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.gdprSettingsP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gdprSettingsP.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.FOLLOWUPtoolbar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FOLLOWUPtoolbar.ResumeLayout(False)
        Me.FOLLOWUPtoolbar.PerformLayout()
        Me.Portal.ResumeLayout(False)
        Me.Portal.PerformLayout()
        CType(Me.PortalIMG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EmailTempl.ResumeLayout(False)
        Me.EmailEditor.Toolbar1.ResumeLayout(False)
        Me.EmailEditor.Toolbar1.PerformLayout()
        Me.EmailEditor.Toolbar2.ResumeLayout(False)
        Me.EmailEditor.Toolbar2.PerformLayout()
        Me.EmailEditor.ResumeLayout(False)
        Me.EmailEditor.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
