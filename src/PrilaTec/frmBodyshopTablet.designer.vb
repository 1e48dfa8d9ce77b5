<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBodyshopTablet
    Inherits TalvoTia.frmDmsBaseTouch

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtManagementCo = New DorleVo.DmsLookupTablet()
        Me.DmsAccountListTablet1 = New DorleVo.DmsAccountListTablet()
        Me.DmsTextBoxMultilineTablet1 = New DorleVo.DmsTextBoxMultilineTablet()
        Me.Label31 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBoxTablet()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.DmsTextBox17 = New DorleVo.DmsTextBoxTablet()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.DmsTextBox16 = New DorleVo.DmsTextBoxTablet()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBoxTablet()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsDateEditTablet2 = New DorleVo.DmsDateEditTablet()
        Me.DmsDateEditTablet1 = New DorleVo.DmsDateEditTablet()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBoxTablet()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.Label33 = New DorleVo.DmsLabel()
        Me.DmsTextBox30 = New DorleVo.DmsTextBoxTablet()
        Me.Label32 = New DorleVo.DmsLabel()
        Me.DmsTextBox22 = New DorleVo.DmsTextBoxTablet()
        Me.DmsTextBox23 = New DorleVo.DmsTextBoxTablet()
        Me.DmsTextBox24 = New DorleVo.DmsTextBoxTablet()
        Me.DmsTextBox25 = New DorleVo.DmsTextBoxTablet()
        Me.DmsTextBox21 = New DorleVo.DmsTextBoxTablet()
        Me.DmsTextBox20 = New DorleVo.DmsTextBoxTablet()
        Me.DmsTextBox19 = New DorleVo.DmsTextBoxTablet()
        Me.DmsTextBox18 = New DorleVo.DmsTextBoxTablet()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.Label22 = New DorleVo.DmsLabel()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.DmsTextBox14 = New DorleVo.DmsTextBoxTablet()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.DmsTextBox13 = New DorleVo.DmsTextBoxTablet()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBoxTablet()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBoxTablet()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBoxTablet()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBoxTablet()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBoxTablet()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBoxTablet()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBoxTablet()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBoxTablet()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBoxTablet()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBoxTablet()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.TabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddAddlCharge = New DorleVo.DmsButton()
        Me.tblAddlCharges = New DorleVo.DmsTable()
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label30 = New DorleVo.DmsLabel()
        Me.Label27 = New DorleVo.DmsLabel()
        Me.tblBetterments = New DorleVo.DmsTable()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsTextBox27 = New DorleVo.DmsTextBoxTablet()
        Me.Label28 = New DorleVo.DmsLabel()
        Me.DmsTextBox28 = New DorleVo.DmsTextBoxTablet()
        Me.Label29 = New DorleVo.DmsLabel()
        Me.DmsTextBox26 = New DorleVo.DmsTextBoxTablet()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.TabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBoxMultilineTablet2 = New DorleVo.DmsTextBoxMultilineTablet()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.TabControl1.Appearance.Options.UseFont = True
        Me.TabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.TabControl1.AppearancePage.Header.Options.UseFont = True
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.TabControl1.LookAndFeel.UseDefaultLookAndFeel = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(984, 588)
        Me.TabControl1.TabIndex = 2
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2, Me.TabPage4, Me.TabPage3, Me.TabPage5})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtManagementCo)
        Me.TabPage1.Controls.Add(Me.DmsAccountListTablet1)
        Me.TabPage1.Controls.Add(Me.DmsTextBoxMultilineTablet1)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.DmsCheckBox1)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.DmsTextBox17)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.DmsTextBox16)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.DmsTextBox15)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(978, 542)
        Me.TabPage1.Text = "Insurance Information"
        '
        'txtManagementCo
        '
        Me.txtManagementCo.AllowCreate = False
        Me.txtManagementCo.Amc = 161
        Me.txtManagementCo.BackColor = System.Drawing.Color.Transparent
        Me.txtManagementCo.DefaultValue = Nothing
        Me.txtManagementCo.Description = Nothing
        Me.txtManagementCo.DmsDataControl = Nothing
        Me.txtManagementCo.DmsRecordName = "JobCard"
        Me.txtManagementCo.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtManagementCo.Location = New System.Drawing.Point(324, 83)
        Me.txtManagementCo.LookupAmc = "1"
        Me.txtManagementCo.LookupFileName = "PARAMETERS"
        Me.txtManagementCo.LookupItemName = Nothing
        Me.txtManagementCo.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtManagementCo.Name = "txtManagementCo"
        Me.txtManagementCo.Size = New System.Drawing.Size(547, 42)
        Me.txtManagementCo.Svmc = 0
        Me.txtManagementCo.TabIndex = 14
        Me.txtManagementCo.Value = Nothing
        Me.txtManagementCo.Vmc = 0
        '
        'DmsAccountListTablet1
        '
        Me.DmsAccountListTablet1.AllCompanies = False
        Me.DmsAccountListTablet1.Amc = 162
        Me.DmsAccountListTablet1.DmsDataControl = Nothing
        Me.DmsAccountListTablet1.Location = New System.Drawing.Point(324, 24)
        Me.DmsAccountListTablet1.Name = "DmsAccountListTablet1"
        Me.DmsAccountListTablet1.RecordName = "JobCard"
        Me.DmsAccountListTablet1.Size = New System.Drawing.Size(479, 40)
        Me.DmsAccountListTablet1.Svmc = 0
        Me.DmsAccountListTablet1.TabIndex = 13
        Me.DmsAccountListTablet1.Type = DorleVo.DmsAccountListTablet.AccountType.Insurance
        Me.DmsAccountListTablet1.Vmc = 0
        '
        'DmsTextBoxMultilineTablet1
        '
        Me.DmsTextBoxMultilineTablet1.Amc = 0
        Me.DmsTextBoxMultilineTablet1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBoxMultilineTablet1.DmsDataControl = Nothing
        Me.DmsTextBoxMultilineTablet1.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBoxMultilineTablet1.IsSage = False
        Me.DmsTextBoxMultilineTablet1.Location = New System.Drawing.Point(324, 385)
        Me.DmsTextBoxMultilineTablet1.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.DmsTextBoxMultilineTablet1.MultiLine = False
        Me.DmsTextBoxMultilineTablet1.MultiLineSeperator = "ü"
        Me.DmsTextBoxMultilineTablet1.Name = "DmsTextBoxMultilineTablet1"
        Me.DmsTextBoxMultilineTablet1.RecordName = Nothing
        Me.DmsTextBoxMultilineTablet1.SelectionStart = 0
        Me.DmsTextBoxMultilineTablet1.Size = New System.Drawing.Size(547, 139)
        Me.DmsTextBoxMultilineTablet1.Svmc = 0
        Me.DmsTextBoxMultilineTablet1.TabIndex = 12
        Me.DmsTextBoxMultilineTablet1.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.Alphanumeric
        Me.DmsTextBoxMultilineTablet1.Vmc = 0
        '
        'Label31
        '
        Me.Label31.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label31.Appearance.Options.UseFont = True
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(16, 385)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(202, 31)
        Me.Label31.TabIndex = 11
        Me.Label31.Text = "Extra Job Card Notes"
        Me.Label31.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 167
        Me.DmsCheckBox1.Caption = "Insurance charges to Management Co?"
        Me.DmsCheckBox1.Checked = False
        Me.DmsCheckBox1.CheckState = False
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(16, 324)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.RecordName = "JobCard"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(506, 34)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 10
        Me.DmsCheckBox1.Vmc = 0
        '
        'Label19
        '
        Me.Label19.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label19.Appearance.Options.UseFont = True
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(16, 265)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 31)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Policy No"
        Me.Label19.TextAlign = Nothing
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.Amc = 169
        Me.DmsTextBox17.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Location = New System.Drawing.Point(324, 264)
        Me.DmsTextBox17.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.RecordName = "JobCard"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(328, 38)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 8
        Me.DmsTextBox17.Type = DorleVo.DmsTextBoxTablet.DataType.Alphanumeric
        Me.DmsTextBox17.Vmc = 2
        '
        'Label18
        '
        Me.Label18.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label18.Appearance.Options.UseFont = True
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(16, 206)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(89, 31)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Claim No"
        Me.Label18.TextAlign = Nothing
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.Amc = 169
        Me.DmsTextBox16.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Location = New System.Drawing.Point(324, 200)
        Me.DmsTextBox16.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.RecordName = "JobCard"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(328, 38)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 6
        Me.DmsTextBox16.Type = DorleVo.DmsTextBoxTablet.DataType.Alphanumeric
        Me.DmsTextBox16.Vmc = 1
        '
        'Label17
        '
        Me.Label17.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label17.Appearance.Options.UseFont = True
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(16, 147)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(123, 31)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Authority No"
        Me.Label17.TextAlign = Nothing
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 168
        Me.DmsTextBox15.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Location = New System.Drawing.Point(324, 143)
        Me.DmsTextBox15.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.RecordName = "JobCard"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(328, 38)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 4
        Me.DmsTextBox15.Type = DorleVo.DmsTextBoxTablet.DataType.Alphanumeric
        Me.DmsTextBox15.Vmc = 1
        '
        'Label16
        '
        Me.Label16.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label16.Appearance.Options.UseFont = True
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(16, 88)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(250, 31)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Accident Management Co"
        Me.Label16.TextAlign = Nothing
        '
        'Label15
        '
        Me.Label15.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label15.Appearance.Options.UseFont = True
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(16, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(189, 31)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Insurance Company"
        Me.Label15.TextAlign = Nothing
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DmsDateEditTablet2)
        Me.TabPage2.Controls.Add(Me.DmsDateEditTablet1)
        Me.TabPage2.Controls.Add(Me.DmsCheckBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.DmsTextBox14)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.DmsTextBox13)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.DmsTextBox10)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.DmsTextBox9)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.DmsTextBox8)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.DmsTextBox7)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.DmsTextBox6)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.DmsTextBox5)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.DmsTextBox4)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.DmsTextBox3)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.DmsTextBox2)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.DmsTextBox1)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(978, 542)
        Me.TabPage2.Text = "Charges"
        '
        'DmsDateEditTablet2
        '
        Me.DmsDateEditTablet2.Amc = 185
        Me.DmsDateEditTablet2.DmsDataControl = Nothing
        Me.DmsDateEditTablet2.Location = New System.Drawing.Point(776, 495)
        Me.DmsDateEditTablet2.Name = "DmsDateEditTablet2"
        Me.DmsDateEditTablet2.RecordName = "JobCard"
        Me.DmsDateEditTablet2.Size = New System.Drawing.Size(193, 38)
        Me.DmsDateEditTablet2.Svmc = 0
        Me.DmsDateEditTablet2.TabIndex = 31
        Me.DmsDateEditTablet2.Vmc = 2
        '
        'DmsDateEditTablet1
        '
        Me.DmsDateEditTablet1.Amc = 185
        Me.DmsDateEditTablet1.DmsDataControl = Nothing
        Me.DmsDateEditTablet1.Location = New System.Drawing.Point(523, 496)
        Me.DmsDateEditTablet1.Name = "DmsDateEditTablet1"
        Me.DmsDateEditTablet1.RecordName = "JobCard"
        Me.DmsDateEditTablet1.Size = New System.Drawing.Size(183, 38)
        Me.DmsDateEditTablet1.Svmc = 0
        Me.DmsDateEditTablet1.TabIndex = 30
        Me.DmsDateEditTablet1.Vmc = 1
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 183
        Me.DmsCheckBox2.Caption = "Zero Rated Recovery?"
        Me.DmsCheckBox2.Checked = False
        Me.DmsCheckBox2.CheckState = False
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(448, 444)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.RecordName = "JobCard"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(300, 41)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 29
        Me.DmsCheckBox2.Vmc = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.AppearanceCaption.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.GroupBox1.AppearanceCaption.Options.UseFont = True
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox30)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox22)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox23)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox24)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox25)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox21)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox20)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox19)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox18)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Location = New System.Drawing.Point(435, 7)
        Me.GroupBox1.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.GroupBox1.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.GroupBox1.LookAndFeel.UseDefaultLookAndFeel = True
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(534, 322)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.Text = "Times"
        '
        'Label33
        '
        Me.Label33.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label33.Appearance.Options.UseFont = True
        Me.Label33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label33.ImageAlign = Nothing
        Me.Label33.Location = New System.Drawing.Point(426, 269)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(18, 31)
        Me.Label33.TabIndex = 16
        Me.Label33.Text = "%"
        Me.Label33.TextAlign = Nothing
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.Amc = 1
        Me.DmsTextBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox30.Location = New System.Drawing.Point(294, 266)
        Me.DmsTextBox30.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.RecordName = "Calc"
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(107, 38)
        Me.DmsTextBox30.Svmc = 0
        Me.DmsTextBox30.TabIndex = 15
        Me.DmsTextBox30.Type = DorleVo.DmsTextBoxTablet.DataType.Percentage
        Me.DmsTextBox30.Vmc = 0
        '
        'Label32
        '
        Me.Label32.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label32.Appearance.Options.UseFont = True
        Me.Label32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label32.ImageAlign = Nothing
        Me.Label32.Location = New System.Drawing.Point(15, 269)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(215, 31)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "Calc Allowed from Hrs"
        Me.Label32.TextAlign = Nothing
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.Amc = 166
        Me.DmsTextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Location = New System.Drawing.Point(379, 211)
        Me.DmsTextBox22.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.RecordName = "JobCard"
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(117, 38)
        Me.DmsTextBox22.Svmc = 0
        Me.DmsTextBox22.TabIndex = 13
        Me.DmsTextBox22.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox22.Vmc = 4
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.Amc = 166
        Me.DmsTextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox23.Location = New System.Drawing.Point(379, 158)
        Me.DmsTextBox23.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.RecordName = "JobCard"
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(117, 38)
        Me.DmsTextBox23.Svmc = 0
        Me.DmsTextBox23.TabIndex = 12
        Me.DmsTextBox23.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox23.Vmc = 3
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.Amc = 166
        Me.DmsTextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Location = New System.Drawing.Point(379, 105)
        Me.DmsTextBox24.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.RecordName = "JobCard"
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(117, 38)
        Me.DmsTextBox24.Svmc = 0
        Me.DmsTextBox24.TabIndex = 11
        Me.DmsTextBox24.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox24.Vmc = 2
        '
        'DmsTextBox25
        '
        Me.DmsTextBox25.Amc = 166
        Me.DmsTextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DmsTextBox25.DmsDataControl = Nothing
        Me.DmsTextBox25.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox25.Location = New System.Drawing.Point(379, 52)
        Me.DmsTextBox25.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox25.Name = "DmsTextBox25"
        Me.DmsTextBox25.RecordName = "JobCard"
        Me.DmsTextBox25.SelectionStart = 0
        Me.DmsTextBox25.Size = New System.Drawing.Size(117, 38)
        Me.DmsTextBox25.Svmc = 0
        Me.DmsTextBox25.TabIndex = 10
        Me.DmsTextBox25.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox25.Vmc = 1
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.Amc = 165
        Me.DmsTextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Location = New System.Drawing.Point(178, 211)
        Me.DmsTextBox21.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.RecordName = "JobCard"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(122, 38)
        Me.DmsTextBox21.Svmc = 0
        Me.DmsTextBox21.TabIndex = 9
        Me.DmsTextBox21.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox21.Vmc = 4
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.Amc = 165
        Me.DmsTextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Location = New System.Drawing.Point(178, 158)
        Me.DmsTextBox20.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.RecordName = "JobCard"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(122, 38)
        Me.DmsTextBox20.Svmc = 0
        Me.DmsTextBox20.TabIndex = 8
        Me.DmsTextBox20.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox20.Vmc = 3
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.Amc = 165
        Me.DmsTextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Location = New System.Drawing.Point(178, 104)
        Me.DmsTextBox19.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.RecordName = "JobCard"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(122, 38)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 7
        Me.DmsTextBox19.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox19.Vmc = 2
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.Amc = 165
        Me.DmsTextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Location = New System.Drawing.Point(178, 48)
        Me.DmsTextBox18.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.RecordName = "JobCard"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(122, 38)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 6
        Me.DmsTextBox18.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox18.Vmc = 1
        '
        'Label25
        '
        Me.Label25.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label25.Appearance.Options.UseFont = True
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(379, 1)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(117, 31)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "Hrs Allowed"
        Me.Label25.TextAlign = Nothing
        '
        'Label24
        '
        Me.Label24.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label24.Appearance.Options.UseFont = True
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ImageAlign = Nothing
        Me.Label24.Location = New System.Drawing.Point(178, 4)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(122, 31)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Hrs Charged"
        Me.Label24.TextAlign = Nothing
        '
        'Label23
        '
        Me.Label23.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label23.Appearance.Options.UseFont = True
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.ImageAlign = Nothing
        Me.Label23.Location = New System.Drawing.Point(16, 212)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 31)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Refit"
        Me.Label23.TextAlign = Nothing
        '
        'Label22
        '
        Me.Label22.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label22.Appearance.Options.UseFont = True
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.ImageAlign = Nothing
        Me.Label22.Location = New System.Drawing.Point(16, 159)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 31)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Paint"
        Me.Label22.TextAlign = Nothing
        '
        'Label21
        '
        Me.Label21.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label21.Appearance.Options.UseFont = True
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(16, 107)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 31)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Panel"
        Me.Label21.TextAlign = Nothing
        '
        'Label20
        '
        Me.Label20.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label20.Appearance.Options.UseFont = True
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(16, 51)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 31)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Strip"
        Me.Label20.TextAlign = Nothing
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 187
        Me.DmsTextBox14.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Location = New System.Drawing.Point(672, 396)
        Me.DmsTextBox14.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.RecordName = "JobCard"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(151, 38)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 27
        Me.DmsTextBox14.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox14.Vmc = 0
        '
        'Label14
        '
        Me.Label14.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label14.Appearance.Options.UseFont = True
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(448, 399)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(207, 31)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Bottom Line Discount"
        Me.Label14.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 186
        Me.DmsTextBox13.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Location = New System.Drawing.Point(672, 343)
        Me.DmsTextBox13.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.RecordName = "JobCard"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(151, 38)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 25
        Me.DmsTextBox13.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox13.Vmc = 0
        '
        'Label13
        '
        Me.Label13.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label13.Appearance.Options.UseFont = True
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(451, 346)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(173, 31)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Parts Discount (%)"
        Me.Label13.TextAlign = Nothing
        '
        'Label12
        '
        Me.Label12.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label12.Appearance.Options.UseFont = True
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(729, 498)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 31)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "To"
        Me.Label12.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label11.Appearance.Options.UseFont = True
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(448, 498)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 31)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "From"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 184
        Me.DmsTextBox10.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Location = New System.Drawing.Point(229, 490)
        Me.DmsTextBox10.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.RecordName = "JobCard"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(154, 38)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 19
        Me.DmsTextBox10.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox10.Vmc = 0
        '
        'Label10
        '
        Me.Label10.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label10.Appearance.Options.UseFont = True
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(31, 493)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(166, 31)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Storage (per day)"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 183
        Me.DmsTextBox9.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Location = New System.Drawing.Point(229, 437)
        Me.DmsTextBox9.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.RecordName = "JobCard"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(154, 38)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 17
        Me.DmsTextBox9.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox9.Vmc = 1
        '
        'Label9
        '
        Me.Label9.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label9.Appearance.Options.UseFont = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(31, 440)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 31)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Recovery"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 182
        Me.DmsTextBox8.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Location = New System.Drawing.Point(229, 384)
        Me.DmsTextBox8.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.RecordName = "JobCard"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(154, 38)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 15
        Me.DmsTextBox8.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox8.Vmc = 0
        '
        'Label8
        '
        Me.Label8.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label8.Appearance.Options.UseFont = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(31, 387)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 31)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Jig Hire"
        Me.Label8.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 181
        Me.DmsTextBox7.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Location = New System.Drawing.Point(229, 331)
        Me.DmsTextBox7.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.RecordName = "JobCard"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(154, 38)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 13
        Me.DmsTextBox7.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox7.Vmc = 0
        '
        'Label7
        '
        Me.Label7.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label7.Appearance.Options.UseFont = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(31, 334)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 31)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Jig Charge"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 180
        Me.DmsTextBox6.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Location = New System.Drawing.Point(229, 278)
        Me.DmsTextBox6.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.RecordName = "JobCard"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(154, 38)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 11
        Me.DmsTextBox6.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox6.Vmc = 0
        '
        'Label6
        '
        Me.Label6.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label6.Appearance.Options.UseFont = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(31, 281)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 31)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Valet"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 179
        Me.DmsTextBox5.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Location = New System.Drawing.Point(229, 225)
        Me.DmsTextBox5.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.RecordName = "JobCard"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(154, 38)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 9
        Me.DmsTextBox5.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox5.Vmc = 0
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label5.Appearance.Options.UseFont = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(31, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 31)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Geometry "
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 178
        Me.DmsTextBox4.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Location = New System.Drawing.Point(229, 172)
        Me.DmsTextBox4.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.RecordName = "JobCard"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(154, 38)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 7
        Me.DmsTextBox4.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox4.Vmc = 0
        '
        'Label4
        '
        Me.Label4.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label4.Appearance.Options.UseFont = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(31, 174)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 31)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Rustproofing"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 177
        Me.DmsTextBox3.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Location = New System.Drawing.Point(229, 119)
        Me.DmsTextBox3.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.RecordName = "JobCard"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(154, 38)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 5
        Me.DmsTextBox3.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox3.Vmc = 0
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label3.Appearance.Options.UseFont = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(31, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 31)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Sundries"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 176
        Me.DmsTextBox2.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Location = New System.Drawing.Point(229, 66)
        Me.DmsTextBox2.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.RecordName = "JobCard"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(154, 38)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(31, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 31)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Paint Charge"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 175
        Me.DmsTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Location = New System.Drawing.Point(229, 13)
        Me.DmsTextBox1.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.RecordName = "JobCard"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(154, 38)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(31, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Labour Charge"
        Me.Label1.TextAlign = Nothing
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.btnAddAddlCharge)
        Me.TabPage4.Controls.Add(Me.tblAddlCharges)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(978, 542)
        Me.TabPage4.Text = "Addl Charges"
        '
        'btnAddAddlCharge
        '
        Me.btnAddAddlCharge.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAddlCharge.Appearance.Options.UseFont = True
        Me.btnAddAddlCharge.DefaultButton = False
        Me.btnAddAddlCharge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddAddlCharge.Location = New System.Drawing.Point(843, 23)
        Me.btnAddAddlCharge.Name = "btnAddAddlCharge"
        Me.btnAddAddlCharge.Size = New System.Drawing.Size(108, 38)
        Me.btnAddAddlCharge.TabIndex = 1
        Me.btnAddAddlCharge.Text = "Add"
        Me.btnAddAddlCharge.UseVisualStyleBackColor = False
        '
        'tblAddlCharges
        '
        Me.tblAddlCharges.AllowManualSort = False
        Me.tblAddlCharges.AllowMultiSelect = False
        Me.tblAddlCharges.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tblAddlCharges.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblAddlCharges.Appearance.Options.UseFont = True
        Me.tblAddlCharges.Backcolor = System.Drawing.Color.Empty
        Me.tblAddlCharges.Checked = False
        Me.tblAddlCharges.Cols = 0
        Me.tblAddlCharges.ColumnAutoSize = True
        Me.tblAddlCharges.DmsDataControl = Nothing
        Me.tblAddlCharges.Location = New System.Drawing.Point(18, 18)
        Me.tblAddlCharges.Name = "tblAddlCharges"
        Me.tblAddlCharges.NoRefresh = False
        Me.tblAddlCharges.Size = New System.Drawing.Size(782, 503)
        Me.tblAddlCharges.TabIndex = 0
        Me.tblAddlCharges.TableStyle = DorleVo.DmsTable.Style.Simple_ReadWrite_SingleSelect
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DmsLookup1)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.tblBetterments)
        Me.TabPage3.Controls.Add(Me.DmsButton1)
        Me.TabPage3.Controls.Add(Me.DmsTextBox27)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.DmsTextBox28)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.DmsTextBox26)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(978, 542)
        Me.TabPage3.Text = "Excess & Betterment"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 172
        Me.DmsLookup1.DefaultValue = "0"
        Me.DmsLookup1.Description = New String() {"Yes", "No"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "JobCard"
        Me.DmsLookup1.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(325, 455)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(320, 56)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 15
        Me.DmsLookup1.Value = New String() {"10000", "0"}
        Me.DmsLookup1.Vmc = 0
        '
        'Label30
        '
        Me.Label30.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label30.Appearance.Options.UseFont = True
        Me.Label30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label30.ImageAlign = Nothing
        Me.Label30.Location = New System.Drawing.Point(23, 457)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(242, 31)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "Customer Vat Registered"
        Me.Label30.TextAlign = Nothing
        '
        'Label27
        '
        Me.Label27.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label27.Appearance.Options.UseFont = True
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(23, 66)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(118, 31)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "Betterments"
        Me.Label27.TextAlign = Nothing
        '
        'tblBetterments
        '
        Me.tblBetterments.AllowManualSort = False
        Me.tblBetterments.AllowMultiSelect = False
        Me.tblBetterments.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblBetterments.Appearance.Options.UseFont = True
        Me.tblBetterments.Backcolor = System.Drawing.Color.Empty
        Me.tblBetterments.Checked = False
        Me.tblBetterments.Cols = 0
        Me.tblBetterments.ColumnAutoSize = True
        Me.tblBetterments.DmsDataControl = Nothing
        Me.tblBetterments.Location = New System.Drawing.Point(23, 116)
        Me.tblBetterments.Name = "tblBetterments"
        Me.tblBetterments.NoRefresh = False
        Me.tblBetterments.Size = New System.Drawing.Size(940, 216)
        Me.tblBetterments.TabIndex = 12
        Me.tblBetterments.TableStyle = DorleVo.DmsTable.Style.Simple_ReadWrite_SingleSelect
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(575, 401)
        Me.DmsButton1.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.DmsButton1.LookAndFeel.UseDefaultLookAndFeel = True
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(70, 38)
        Me.DmsButton1.TabIndex = 11
        Me.DmsButton1.Text = "Add"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsTextBox27
        '
        Me.DmsTextBox27.Amc = 2
        Me.DmsTextBox27.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox27.DmsDataControl = Nothing
        Me.DmsTextBox27.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox27.Location = New System.Drawing.Point(325, 401)
        Me.DmsTextBox27.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox27.Name = "DmsTextBox27"
        Me.DmsTextBox27.RecordName = "Betterment"
        Me.DmsTextBox27.SelectionStart = 0
        Me.DmsTextBox27.Size = New System.Drawing.Size(215, 38)
        Me.DmsTextBox27.Svmc = 0
        Me.DmsTextBox27.TabIndex = 10
        Me.DmsTextBox27.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox27.Vmc = 0
        '
        'Label28
        '
        Me.Label28.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label28.Appearance.Options.UseFont = True
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ImageAlign = Nothing
        Me.Label28.Location = New System.Drawing.Point(23, 402)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(54, 31)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "Value"
        Me.Label28.TextAlign = Nothing
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.Amc = 1
        Me.DmsTextBox28.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.Location = New System.Drawing.Point(325, 346)
        Me.DmsTextBox28.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.RecordName = "Betterment"
        Me.DmsTextBox28.SelectionStart = 0
        Me.DmsTextBox28.Size = New System.Drawing.Size(320, 38)
        Me.DmsTextBox28.Svmc = 0
        Me.DmsTextBox28.TabIndex = 8
        Me.DmsTextBox28.Type = DorleVo.DmsTextBoxTablet.DataType.Alphanumeric
        Me.DmsTextBox28.Vmc = 0
        '
        'Label29
        '
        Me.Label29.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label29.Appearance.Options.UseFont = True
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label29.ImageAlign = Nothing
        Me.Label29.Location = New System.Drawing.Point(23, 353)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(255, 31)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "Description of Betterment "
        Me.Label29.TextAlign = Nothing
        '
        'DmsTextBox26
        '
        Me.DmsTextBox26.Amc = 171
        Me.DmsTextBox26.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox26.DmsDataControl = Nothing
        Me.DmsTextBox26.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox26.Location = New System.Drawing.Point(325, 22)
        Me.DmsTextBox26.MaximumSize = New System.Drawing.Size(650, 38)
        Me.DmsTextBox26.Name = "DmsTextBox26"
        Me.DmsTextBox26.RecordName = "JobCard"
        Me.DmsTextBox26.SelectionStart = 0
        Me.DmsTextBox26.Size = New System.Drawing.Size(254, 38)
        Me.DmsTextBox26.Svmc = 0
        Me.DmsTextBox26.TabIndex = 1
        Me.DmsTextBox26.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.DmsTextBox26.Vmc = 0
        '
        'Label26
        '
        Me.Label26.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label26.Appearance.Options.UseFont = True
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(23, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(162, 31)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Customer Excess"
        Me.Label26.TextAlign = Nothing
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.DmsTextBoxMultilineTablet2)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(978, 542)
        Me.TabPage5.Text = "Job Description"
        '
        'DmsTextBoxMultilineTablet2
        '
        Me.DmsTextBoxMultilineTablet2.Amc = 8
        Me.DmsTextBoxMultilineTablet2.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBoxMultilineTablet2.DmsDataControl = Nothing
        Me.DmsTextBoxMultilineTablet2.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBoxMultilineTablet2.IsSage = False
        Me.DmsTextBoxMultilineTablet2.Location = New System.Drawing.Point(24, 22)
        Me.DmsTextBoxMultilineTablet2.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.DmsTextBoxMultilineTablet2.MultiLine = False
        Me.DmsTextBoxMultilineTablet2.MultiLineSeperator = "ü"
        Me.DmsTextBoxMultilineTablet2.Name = "DmsTextBoxMultilineTablet2"
        Me.DmsTextBoxMultilineTablet2.RecordName = "JobCard"
        Me.DmsTextBoxMultilineTablet2.SelectionStart = 0
        Me.DmsTextBoxMultilineTablet2.Size = New System.Drawing.Size(936, 501)
        Me.DmsTextBoxMultilineTablet2.Svmc = 0
        Me.DmsTextBoxMultilineTablet2.TabIndex = 0
        Me.DmsTextBoxMultilineTablet2.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.Alphanumeric
        Me.DmsTextBoxMultilineTablet2.Vmc = 1
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.Location = New System.Drawing.Point(588, 614)
        Me.btnCancel.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancel.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(194, 38)
        Me.btnCancel.TabIndex = 335
        Me.btnCancel.Text = "Cancel"
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.Location = New System.Drawing.Point(802, 614)
        Me.btnClose.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.btnClose.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(194, 38)
        Me.btnClose.TabIndex = 334
        Me.btnClose.Text = "Close"
        '
        'frmBodyshopTablet
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookAndFeel.UseDefaultLookAndFeel = True
        Me.Name = "frmBodyshopTablet"
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label31 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBoxTablet
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label33 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox30 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label32 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox22 As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsTextBox23 As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsTextBox24 As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsTextBox25 As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsTextBox21 As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents TabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnAddAddlCharge As DorleVo.DmsButton
    Friend WithEvents tblAddlCharges As DorleVo.DmsTable
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label30 As DorleVo.DmsLabel
    Friend WithEvents Label27 As DorleVo.DmsLabel
    Friend WithEvents tblBetterments As DorleVo.DmsTable
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsTextBox27 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label28 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox28 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox26 As DorleVo.DmsTextBoxTablet
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents TabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsAccountListTablet1 As DorleVo.DmsAccountListTablet
    Friend WithEvents DmsTextBoxMultilineTablet1 As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents txtManagementCo As DorleVo.DmsLookupTablet
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DmsTextBoxMultilineTablet2 As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents DmsDateEditTablet2 As DorleVo.DmsDateEditTablet
    Friend WithEvents DmsDateEditTablet1 As DorleVo.DmsDateEditTablet
End Class
