Partial Class frmMaintEnqManager
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintEnqManager))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabEnqSource = New DevExpress.XtraTab.XtraTabPage()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsProfileUpdate2 = New DorleVo.DmsProfileUpdate()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsProfileUpdate1 = New DorleVo.DmsProfileUpdate()
        Me.tabUserDefined = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSaveUserDefined = New DorleVo.DmsButton()
        Me.btnAddUserDefined = New DorleVo.DmsButton()
        Me.tableEnquiryUserDefined = New DorleVo.DmsTable()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsProfileUpdate3 = New DorleVo.DmsProfileUpdate()
        Me.tabQuotationNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.tblQuotationNotes = New DorleVo.DmsProfileUpdate()
        Me.tabAppraisal = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.btnAppraisalConditionDelete = New DorleVo.DmsButton()
        Me.btnAppraisalConditionAdd = New DorleVo.DmsButton()
        Me.rptAppraisalExterior = New DorleVo.DmsReport()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.btnAppraisalFeatureDelete = New DorleVo.DmsButton()
        Me.btnAppraisalFeatureAdd = New DorleVo.DmsButton()
        Me.rptAppraisalFeatures = New DorleVo.DmsReport()
        Me.QualaVelType1 = New DorleVo.QualaVelType()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.tbDefaultFollowUp = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl6 = New DorleVo.DmsGroupControl()
        Me.BtnSaveOtherFollowUpSettings = New DorleVo.DmsButton()
        Me.DmsCheckBox12 = New DorleVo.DmsCheckBox()
        Me.GroupControl5 = New DorleVo.DmsGroupControl()
        Me.rptSelectFollowUpType = New DorleVo.DmsReport()
        Me.btnNew = New DorleVo.DmsButton()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.btnSave = New DorleVo.DmsButton()
        Me.txtDescription = New DorleVo.DmsTextBox()
        Me.txtDays = New DorleVo.DmsTextBox()
        Me.tabCIS = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnSaveCSI = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox26 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox25 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox24 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox23 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox22 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox21 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox20 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox19 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox18 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox17 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox11 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox27 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox29 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox31 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox33 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox37 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox41 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox42 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox43 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox44 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox45 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox48 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox49 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox50 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox51 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox52 = New DorleVo.DmsCheckBox()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox14 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox16 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox28 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox30 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox34 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox35 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox36 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox38 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox40 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox53 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox54 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox55 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox56 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox57 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox58 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox59 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox61 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox62 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox63 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox64 = New DorleVo.DmsCheckBox()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsCheckBox15 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox65 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox67 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox69 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox71 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox79 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox82 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox84 = New DorleVo.DmsCheckBox()
        Me.tabRecommended = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSaveClose = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DorleVo.DmsGroupControl()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.txtFinCo = New DorleVo.DmsLookup()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.btnDeleteBreakdown = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddBreakdown = New DevExpress.XtraEditors.SimpleButton()
        Me.rptBreakdownTypes = New DorleVo.DmsReport()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.btnDeleteWarranty = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddWarranty = New DevExpress.XtraEditors.SimpleButton()
        Me.rptWarrantyTypes = New DorleVo.DmsReport()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabEnqSource.SuspendLayout()
        Me.tabUserDefined.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tabQuotationNotes.SuspendLayout()
        Me.tabAppraisal.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tbDefaultFollowUp.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        Me.tabCIS.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.DmsCheckBox26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.DmsCheckBox27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox31.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox33.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox37.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox41.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox42.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox43.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox44.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox45.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox48.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox49.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox50.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox51.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox52.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox34.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox36.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox38.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox40.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox53.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox54.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox55.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox56.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox57.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox58.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox59.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox61.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox62.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox63.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox64.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox65.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox67.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox69.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox71.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox79.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox82.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox84.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabRecommended.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 586)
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
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabEnqSource
        Me.TabControl1.Size = New System.Drawing.Size(995, 590)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabEnqSource, Me.tabUserDefined, Me.TabPage1, Me.tabQuotationNotes, Me.tabAppraisal, Me.tbDefaultFollowUp, Me.tabCIS, Me.tabRecommended})
        '
        'tabEnqSource
        '
        Me.tabEnqSource.Controls.Add(Me.Label2)
        Me.tabEnqSource.Controls.Add(Me.DmsProfileUpdate2)
        Me.tabEnqSource.Controls.Add(Me.Label1)
        Me.tabEnqSource.Controls.Add(Me.DmsProfileUpdate1)
        Me.tabEnqSource.Name = "tabEnqSource"
        Me.tabEnqSource.Size = New System.Drawing.Size(993, 565)
        Me.tabEnqSource.Text = "Enquiry Source"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 294)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Enquiry Sub Source"
        Me.Label2.TextAlign = Nothing
        '
        'DmsProfileUpdate2
        '
        Me.DmsProfileUpdate2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsProfileUpdate2.FileName = "PROFILE.TABLES"
        Me.DmsProfileUpdate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsProfileUpdate2.Location = New System.Drawing.Point(8, 314)
        Me.DmsProfileUpdate2.Name = "DmsProfileUpdate2"
        Me.DmsProfileUpdate2.ProfileId = Nothing
        Me.DmsProfileUpdate2.Size = New System.Drawing.Size(670, 234)
        Me.DmsProfileUpdate2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Enquiry Source"
        Me.Label1.TextAlign = Nothing
        '
        'DmsProfileUpdate1
        '
        Me.DmsProfileUpdate1.FileName = "PROFILE.TABLES"
        Me.DmsProfileUpdate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsProfileUpdate1.Location = New System.Drawing.Point(8, 33)
        Me.DmsProfileUpdate1.Name = "DmsProfileUpdate1"
        Me.DmsProfileUpdate1.ProfileId = "ENQUIRY.SOURCE"
        Me.DmsProfileUpdate1.Size = New System.Drawing.Size(670, 240)
        Me.DmsProfileUpdate1.TabIndex = 1
        '
        'tabUserDefined
        '
        Me.tabUserDefined.Controls.Add(Me.btnSaveUserDefined)
        Me.tabUserDefined.Controls.Add(Me.btnAddUserDefined)
        Me.tabUserDefined.Controls.Add(Me.tableEnquiryUserDefined)
        Me.tabUserDefined.Controls.Add(Me.Label3)
        Me.tabUserDefined.Name = "tabUserDefined"
        Me.tabUserDefined.Size = New System.Drawing.Size(993, 565)
        Me.tabUserDefined.Text = "User Defined Fields"
        '
        'btnSaveUserDefined
        '
        Me.btnSaveUserDefined.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveUserDefined.Appearance.Options.UseFont = True
        Me.btnSaveUserDefined.DefaultButton = False
        Me.btnSaveUserDefined.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveUserDefined.Location = New System.Drawing.Point(576, 246)
        Me.btnSaveUserDefined.Name = "btnSaveUserDefined"
        Me.btnSaveUserDefined.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveUserDefined.TabIndex = 2
        Me.btnSaveUserDefined.Text = "Save"
        Me.btnSaveUserDefined.UseVisualStyleBackColor = False
        '
        'btnAddUserDefined
        '
        Me.btnAddUserDefined.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddUserDefined.Appearance.Options.UseFont = True
        Me.btnAddUserDefined.DefaultButton = False
        Me.btnAddUserDefined.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddUserDefined.Location = New System.Drawing.Point(576, 16)
        Me.btnAddUserDefined.Name = "btnAddUserDefined"
        Me.btnAddUserDefined.Size = New System.Drawing.Size(75, 23)
        Me.btnAddUserDefined.TabIndex = 1
        Me.btnAddUserDefined.Text = "Add"
        Me.btnAddUserDefined.UseVisualStyleBackColor = False
        '
        'tableEnquiryUserDefined
        '
        Me.tableEnquiryUserDefined.AllowManualSort = False
        Me.tableEnquiryUserDefined.AllowMultiSelect = False
        Me.tableEnquiryUserDefined.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableEnquiryUserDefined.Appearance.Options.UseFont = True
        Me.tableEnquiryUserDefined.Backcolor = System.Drawing.Color.Empty
        Me.tableEnquiryUserDefined.Checked = False
        Me.tableEnquiryUserDefined.Cols = 0
        Me.tableEnquiryUserDefined.ColumnAutoSize = True
        Me.tableEnquiryUserDefined.DmsDataControl = Nothing
        Me.tableEnquiryUserDefined.Location = New System.Drawing.Point(136, 16)
        Me.tableEnquiryUserDefined.Name = "tableEnquiryUserDefined"
        Me.tableEnquiryUserDefined.NoRefresh = False
        Me.tableEnquiryUserDefined.Size = New System.Drawing.Size(424, 253)
        Me.tableEnquiryUserDefined.TabIndex = 12
        Me.tableEnquiryUserDefined.TableStyle = DorleVo.DmsTable.Style.TwoColumns
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "User Defined Fields"
        Me.Label3.TextAlign = Nothing
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DmsProfileUpdate3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(993, 565)
        Me.TabPage1.Text = "Enquiry Type"
        '
        'DmsProfileUpdate3
        '
        Me.DmsProfileUpdate3.FileName = "PROFILE.TABLES"
        Me.DmsProfileUpdate3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsProfileUpdate3.Location = New System.Drawing.Point(9, 9)
        Me.DmsProfileUpdate3.Name = "DmsProfileUpdate3"
        Me.DmsProfileUpdate3.ProfileId = "ENQUIRY.TYPES"
        Me.DmsProfileUpdate3.Size = New System.Drawing.Size(670, 240)
        Me.DmsProfileUpdate3.TabIndex = 0
        '
        'tabQuotationNotes
        '
        Me.tabQuotationNotes.Controls.Add(Me.tblQuotationNotes)
        Me.tabQuotationNotes.Name = "tabQuotationNotes"
        Me.tabQuotationNotes.Size = New System.Drawing.Size(993, 565)
        Me.tabQuotationNotes.Text = "Quotation Notes"
        '
        'tblQuotationNotes
        '
        Me.tblQuotationNotes.FileName = "PROFILE.TABLES"
        Me.tblQuotationNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblQuotationNotes.Location = New System.Drawing.Point(9, 9)
        Me.tblQuotationNotes.Name = "tblQuotationNotes"
        Me.tblQuotationNotes.ProfileId = ""
        Me.tblQuotationNotes.Size = New System.Drawing.Size(670, 240)
        Me.tblQuotationNotes.TabIndex = 1
        '
        'tabAppraisal
        '
        Me.tabAppraisal.Controls.Add(Me.GroupBox2)
        Me.tabAppraisal.Controls.Add(Me.GroupBox1)
        Me.tabAppraisal.Controls.Add(Me.QualaVelType1)
        Me.tabAppraisal.Controls.Add(Me.Label4)
        Me.tabAppraisal.Name = "tabAppraisal"
        Me.tabAppraisal.Size = New System.Drawing.Size(993, 565)
        Me.tabAppraisal.Text = "Appraisal"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnAppraisalConditionDelete)
        Me.GroupBox2.Controls.Add(Me.btnAppraisalConditionAdd)
        Me.GroupBox2.Controls.Add(Me.rptAppraisalExterior)
        Me.GroupBox2.Location = New System.Drawing.Point(504, 50)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(472, 224)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.Text = "Condition"
        '
        'btnAppraisalConditionDelete
        '
        Me.btnAppraisalConditionDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAppraisalConditionDelete.Appearance.Options.UseFont = True
        Me.btnAppraisalConditionDelete.DefaultButton = False
        Me.btnAppraisalConditionDelete.Enabled = False
        Me.btnAppraisalConditionDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAppraisalConditionDelete.Location = New System.Drawing.Point(368, 92)
        Me.btnAppraisalConditionDelete.Name = "btnAppraisalConditionDelete"
        Me.btnAppraisalConditionDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnAppraisalConditionDelete.TabIndex = 5
        Me.btnAppraisalConditionDelete.Text = "Delete"
        Me.btnAppraisalConditionDelete.UseVisualStyleBackColor = False
        '
        'btnAppraisalConditionAdd
        '
        Me.btnAppraisalConditionAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAppraisalConditionAdd.Appearance.Options.UseFont = True
        Me.btnAppraisalConditionAdd.DefaultButton = False
        Me.btnAppraisalConditionAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAppraisalConditionAdd.Location = New System.Drawing.Point(368, 50)
        Me.btnAppraisalConditionAdd.Name = "btnAppraisalConditionAdd"
        Me.btnAppraisalConditionAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAppraisalConditionAdd.TabIndex = 4
        Me.btnAppraisalConditionAdd.Text = "Add"
        Me.btnAppraisalConditionAdd.UseVisualStyleBackColor = False
        '
        'rptAppraisalExterior
        '
        Me.rptAppraisalExterior.AllowColumnMove = False
        Me.rptAppraisalExterior.AllowSort = True
        Me.rptAppraisalExterior.AllowUpdate = False
        Me.rptAppraisalExterior.AllowUpdateOnBlur = False
        Me.rptAppraisalExterior.AlternatingRows = False
        Me.rptAppraisalExterior.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptAppraisalExterior.Appearance.Options.UseFont = True
        Me.rptAppraisalExterior.AutoFilter = True
        Me.rptAppraisalExterior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptAppraisalExterior.CaptionHeight = 17
        Me.rptAppraisalExterior.CollapseColor = System.Drawing.Color.Black
        Me.rptAppraisalExterior.ComboBoxSource = Nothing
        Me.rptAppraisalExterior.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptAppraisalExterior.DataMember = ""
        Me.rptAppraisalExterior.DataSource = Nothing
        Me.rptAppraisalExterior.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.rptAppraisalExterior.DmsDataControl = DmsData1
        Me.rptAppraisalExterior.ExpandColor = System.Drawing.Color.Black
        Me.rptAppraisalExterior.ExportInProgress = False
        Me.rptAppraisalExterior.FetchRowStyles = True
        Me.rptAppraisalExterior.FilterBar = False
        Me.rptAppraisalExterior.GroupBar = False
        Me.rptAppraisalExterior.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptAppraisalExterior.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowAll
        Me.rptAppraisalExterior.Heading = "Report"
        Me.rptAppraisalExterior.Location = New System.Drawing.Point(9, 26)
        Me.rptAppraisalExterior.LookupDataSource = Nothing
        Me.rptAppraisalExterior.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptAppraisalExterior.MarqueeStyle = Nothing
        Me.rptAppraisalExterior.MultiSelect = False
        Me.rptAppraisalExterior.Name = "rptAppraisalExterior"
        Me.rptAppraisalExterior.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptAppraisalExterior.ScrollTrack = False
        Me.rptAppraisalExterior.ShowSelectedCell = True
        Me.rptAppraisalExterior.Size = New System.Drawing.Size(328, 188)
        Me.rptAppraisalExterior.SourceDataView = Nothing
        Me.rptAppraisalExterior.TabIndex = 0
        Me.rptAppraisalExterior.ToolTipController = Nothing
        Me.rptAppraisalExterior.WrapCellPointer = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnAppraisalFeatureDelete)
        Me.GroupBox1.Controls.Add(Me.btnAppraisalFeatureAdd)
        Me.GroupBox1.Controls.Add(Me.rptAppraisalFeatures)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(472, 224)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.Text = "Specification"
        '
        'btnAppraisalFeatureDelete
        '
        Me.btnAppraisalFeatureDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAppraisalFeatureDelete.Appearance.Options.UseFont = True
        Me.btnAppraisalFeatureDelete.DefaultButton = False
        Me.btnAppraisalFeatureDelete.Enabled = False
        Me.btnAppraisalFeatureDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAppraisalFeatureDelete.Location = New System.Drawing.Point(365, 92)
        Me.btnAppraisalFeatureDelete.Name = "btnAppraisalFeatureDelete"
        Me.btnAppraisalFeatureDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnAppraisalFeatureDelete.TabIndex = 3
        Me.btnAppraisalFeatureDelete.Text = "Delete"
        Me.btnAppraisalFeatureDelete.UseVisualStyleBackColor = False
        '
        'btnAppraisalFeatureAdd
        '
        Me.btnAppraisalFeatureAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAppraisalFeatureAdd.Appearance.Options.UseFont = True
        Me.btnAppraisalFeatureAdd.DefaultButton = False
        Me.btnAppraisalFeatureAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAppraisalFeatureAdd.Location = New System.Drawing.Point(365, 50)
        Me.btnAppraisalFeatureAdd.Name = "btnAppraisalFeatureAdd"
        Me.btnAppraisalFeatureAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAppraisalFeatureAdd.TabIndex = 2
        Me.btnAppraisalFeatureAdd.Text = "Add"
        Me.btnAppraisalFeatureAdd.UseVisualStyleBackColor = False
        '
        'rptAppraisalFeatures
        '
        Me.rptAppraisalFeatures.AllowColumnMove = False
        Me.rptAppraisalFeatures.AllowSort = True
        Me.rptAppraisalFeatures.AllowUpdate = False
        Me.rptAppraisalFeatures.AllowUpdateOnBlur = False
        Me.rptAppraisalFeatures.AlternatingRows = False
        Me.rptAppraisalFeatures.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptAppraisalFeatures.Appearance.Options.UseFont = True
        Me.rptAppraisalFeatures.AutoFilter = True
        Me.rptAppraisalFeatures.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptAppraisalFeatures.CaptionHeight = 17
        Me.rptAppraisalFeatures.CollapseColor = System.Drawing.Color.Black
        Me.rptAppraisalFeatures.ComboBoxSource = Nothing
        Me.rptAppraisalFeatures.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptAppraisalFeatures.DataMember = ""
        Me.rptAppraisalFeatures.DataSource = Nothing
        Me.rptAppraisalFeatures.DataView = Nothing
        DmsData2.NoEvents = False
        DmsData2.OperatingSilent = False
        DmsData2.SessionId = ""
        Me.rptAppraisalFeatures.DmsDataControl = DmsData2
        Me.rptAppraisalFeatures.ExpandColor = System.Drawing.Color.Black
        Me.rptAppraisalFeatures.ExportInProgress = False
        Me.rptAppraisalFeatures.FetchRowStyles = True
        Me.rptAppraisalFeatures.FilterBar = False
        Me.rptAppraisalFeatures.GroupBar = False
        Me.rptAppraisalFeatures.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptAppraisalFeatures.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowAll
        Me.rptAppraisalFeatures.Heading = "Report"
        Me.rptAppraisalFeatures.Location = New System.Drawing.Point(9, 26)
        Me.rptAppraisalFeatures.LookupDataSource = Nothing
        Me.rptAppraisalFeatures.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptAppraisalFeatures.MarqueeStyle = Nothing
        Me.rptAppraisalFeatures.MultiSelect = False
        Me.rptAppraisalFeatures.Name = "rptAppraisalFeatures"
        Me.rptAppraisalFeatures.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptAppraisalFeatures.ScrollTrack = False
        Me.rptAppraisalFeatures.ShowSelectedCell = True
        Me.rptAppraisalFeatures.Size = New System.Drawing.Size(328, 188)
        Me.rptAppraisalFeatures.SourceDataView = Nothing
        Me.rptAppraisalFeatures.TabIndex = 0
        Me.rptAppraisalFeatures.ToolTipController = Nothing
        Me.rptAppraisalFeatures.WrapCellPointer = True
        '
        'QualaVelType1
        '
        Me.QualaVelType1.allowAll = False
        Me.QualaVelType1.Amc = 1
        Me.QualaVelType1.BackColor = System.Drawing.Color.Transparent
        Me.QualaVelType1.DefaultValue = "0"
        Me.QualaVelType1.DmsDataControl = Nothing
        Me.QualaVelType1.DmsRecordName = "AppraisalVehicleType"
        Me.QualaVelType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualaVelType1.Location = New System.Drawing.Point(150, 16)
        Me.QualaVelType1.Name = "QualaVelType1"
        Me.QualaVelType1.Size = New System.Drawing.Size(256, 24)
        Me.QualaVelType1.Svmc = 0
        Me.QualaVelType1.TabIndex = 1
        Me.QualaVelType1.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(22, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Vehicle Type to Setup"
        Me.Label4.TextAlign = Nothing
        '
        'tbDefaultFollowUp
        '
        Me.tbDefaultFollowUp.Controls.Add(Me.GroupControl6)
        Me.tbDefaultFollowUp.Controls.Add(Me.GroupControl5)
        Me.tbDefaultFollowUp.Name = "tbDefaultFollowUp"
        Me.tbDefaultFollowUp.Size = New System.Drawing.Size(993, 565)
        Me.tbDefaultFollowUp.Text = "Follow Ups"
        '
        'GroupControl6
        '
        Me.GroupControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl6.Controls.Add(Me.BtnSaveOtherFollowUpSettings)
        Me.GroupControl6.Controls.Add(Me.DmsCheckBox12)
        Me.GroupControl6.Location = New System.Drawing.Point(10, 220)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(973, 202)
        Me.GroupControl6.TabIndex = 43
        Me.GroupControl6.Text = "Others"
        '
        'BtnSaveOtherFollowUpSettings
        '
        Me.BtnSaveOtherFollowUpSettings.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveOtherFollowUpSettings.Appearance.Options.UseFont = True
        Me.BtnSaveOtherFollowUpSettings.DefaultButton = True
        Me.BtnSaveOtherFollowUpSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSaveOtherFollowUpSettings.Location = New System.Drawing.Point(869, 163)
        Me.BtnSaveOtherFollowUpSettings.Name = "BtnSaveOtherFollowUpSettings"
        Me.BtnSaveOtherFollowUpSettings.Size = New System.Drawing.Size(86, 27)
        Me.BtnSaveOtherFollowUpSettings.TabIndex = 40
        Me.BtnSaveOtherFollowUpSettings.Text = "Save"
        Me.BtnSaveOtherFollowUpSettings.UseVisualStyleBackColor = False
        '
        'DmsCheckBox12
        '
        Me.DmsCheckBox12.Amc = 1
        Me.DmsCheckBox12.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox12.DmsDataControl = Nothing
        Me.DmsCheckBox12.enabled = True
        Me.DmsCheckBox12.FlatStyle = Nothing
        Me.DmsCheckBox12.Location = New System.Drawing.Point(9, 34)
        Me.DmsCheckBox12.Name = "DmsCheckBox12"
        Me.DmsCheckBox12.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox12.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox12.Properties.Caption = "Do not create calendar tasks on follow up creation"
        Me.DmsCheckBox12.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox12.RecordName = "followUpSettings"
        Me.DmsCheckBox12.Size = New System.Drawing.Size(400, 20)
        Me.DmsCheckBox12.Svmc = 0
        Me.DmsCheckBox12.TabIndex = 25
        Me.DmsCheckBox12.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox12.TextImageRelation = Nothing
        Me.DmsCheckBox12.UseVisualStyleBackColor = False
        Me.DmsCheckBox12.Vmc = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl5.Controls.Add(Me.rptSelectFollowUpType)
        Me.GroupControl5.Controls.Add(Me.btnNew)
        Me.GroupControl5.Controls.Add(Me.Label6)
        Me.GroupControl5.Controls.Add(Me.btnDelete)
        Me.GroupControl5.Controls.Add(Me.DmsLabel1)
        Me.GroupControl5.Controls.Add(Me.btnSave)
        Me.GroupControl5.Controls.Add(Me.txtDescription)
        Me.GroupControl5.Controls.Add(Me.txtDays)
        Me.GroupControl5.Location = New System.Drawing.Point(10, 10)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(973, 202)
        Me.GroupControl5.TabIndex = 42
        Me.GroupControl5.Text = "Default Follow Ups"
        '
        'rptSelectFollowUpType
        '
        Me.rptSelectFollowUpType.AllowColumnMove = True
        Me.rptSelectFollowUpType.AllowSort = True
        Me.rptSelectFollowUpType.AllowUpdate = False
        Me.rptSelectFollowUpType.AllowUpdateOnBlur = False
        Me.rptSelectFollowUpType.AlternatingRows = False
        Me.rptSelectFollowUpType.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptSelectFollowUpType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSelectFollowUpType.Appearance.Options.UseBorderColor = True
        Me.rptSelectFollowUpType.Appearance.Options.UseFont = True
        Me.rptSelectFollowUpType.AutoFilter = True
        Me.rptSelectFollowUpType.CaptionHeight = 0
        Me.rptSelectFollowUpType.CollapseColor = System.Drawing.Color.Empty
        Me.rptSelectFollowUpType.ComboBoxSource = Nothing
        Me.rptSelectFollowUpType.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSelectFollowUpType.DataMember = ""
        Me.rptSelectFollowUpType.DataSource = Nothing
        Me.rptSelectFollowUpType.DataView = Nothing
        DmsData3.NoEvents = False
        DmsData3.OperatingSilent = False
        DmsData3.SessionId = ""
        Me.rptSelectFollowUpType.DmsDataControl = DmsData3
        Me.rptSelectFollowUpType.ExpandColor = System.Drawing.Color.Empty
        Me.rptSelectFollowUpType.ExportInProgress = False
        Me.rptSelectFollowUpType.FetchRowStyles = False
        Me.rptSelectFollowUpType.FilterBar = False
        Me.rptSelectFollowUpType.GroupBar = False
        Me.rptSelectFollowUpType.GroupByCaption = Nothing
        Me.rptSelectFollowUpType.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowAll
        Me.rptSelectFollowUpType.Heading = Nothing
        Me.rptSelectFollowUpType.Location = New System.Drawing.Point(9, 30)
        Me.rptSelectFollowUpType.LookupDataSource = Nothing
        Me.rptSelectFollowUpType.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptSelectFollowUpType.MarqueeStyle = Nothing
        Me.rptSelectFollowUpType.MultiSelect = False
        Me.rptSelectFollowUpType.Name = "rptSelectFollowUpType"
        Me.rptSelectFollowUpType.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSelectFollowUpType.ScrollTrack = False
        Me.rptSelectFollowUpType.ShowSelectedCell = True
        Me.rptSelectFollowUpType.Size = New System.Drawing.Size(559, 161)
        Me.rptSelectFollowUpType.SourceDataView = Nothing
        Me.rptSelectFollowUpType.TabIndex = 36
        Me.rptSelectFollowUpType.ToolTipController = Nothing
        Me.rptSelectFollowUpType.WrapCellPointer = False
        '
        'btnNew
        '
        Me.btnNew.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Appearance.Options.UseFont = True
        Me.btnNew.DefaultButton = False
        Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNew.Location = New System.Drawing.Point(665, 127)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(86, 27)
        Me.btnNew.TabIndex = 41
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(589, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Description"
        Me.Label6.TextAlign = Nothing
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.Enabled = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(766, 127)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 27)
        Me.btnDelete.TabIndex = 40
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(589, 80)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(24, 13)
        Me.DmsLabel1.TabIndex = 35
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
