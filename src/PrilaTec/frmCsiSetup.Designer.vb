<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCsiSetup
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabEmail As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSms As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabJangoMail As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabWebPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents lblWelcome As DorleVo.DmsLabel
    Friend WithEvents tblSub As DorleVo.DmsTable
    Friend WithEvents txtWeb As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents txtUserid As DorleVo.DmsTextBox
    Friend WithEvents txtUsername As DorleVo.DmsTextBox
    Friend WithEvents txtPassword As DorleVo.DmsTextBox
    Friend WithEvents txtGroup As DorleVo.DmsTextBox
    Friend WithEvents btnCheckId As DorleVo.DmsButton
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents txtLogoFile As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents txtLogofl As DorleVo.DmsTextBox
    Friend WithEvents dmsCboSection As DorleVo.DmsComboBox
    Friend WithEvents dmsCboFont As DorleVo.DmsComboBox
    Friend WithEvents dmsCboFontColour As DorleVo.DmsComboBox
    Friend WithEvents dmsCboFontSize As DorleVo.DmsComboBox
    Friend WithEvents dmsChkFontBold As DorleVo.DmsCheckBox
    Friend WithEvents dmsCboLogoAlign As DorleVo.DmsComboBox
    Friend WithEvents dmsChkHoriz As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents txtSms As System.Windows.Forms.TextBox
    Friend WithEvents txtSmsSubj As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailSubj As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCsiSetup))
        Me.btnSave = New DorleVo.DmsButton()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabJangoMail = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.btnCheckId = New DorleVo.DmsButton()
        Me.txtGroup = New DorleVo.DmsTextBox()
        Me.txtPassword = New DorleVo.DmsTextBox()
        Me.txtUsername = New DorleVo.DmsTextBox()
        Me.txtUserid = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.tabSms = New DevExpress.XtraTab.XtraTabPage()
        Me.txtSmsSubj = New System.Windows.Forms.TextBox()
        Me.txtSms = New System.Windows.Forms.TextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.tabEmail = New DevExpress.XtraTab.XtraTabPage()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtEmailSubj = New System.Windows.Forms.TextBox()
        Me.dmsCboLogoAlign = New DorleVo.DmsComboBox()
        Me.txtLogofl = New DorleVo.DmsTextBox()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.dmsChkFontBold = New DorleVo.DmsCheckBox()
        Me.dmsCboFontColour = New DorleVo.DmsComboBox()
        Me.dmsCboFontSize = New DorleVo.DmsComboBox()
        Me.dmsCboFont = New DorleVo.DmsComboBox()
        Me.dmsChkHoriz = New DorleVo.DmsCheckBox()
        Me.dmsCboSection = New DorleVo.DmsComboBox()
        Me.tabWebPage = New DevExpress.XtraTab.XtraTabPage()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.lblWelcome = New DorleVo.DmsLabel()
        Me.txtWeb = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.tblSub = New DorleVo.DmsTable()
        Me.txtLogoFile = New System.Windows.Forms.TextBox()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabJangoMail.SuspendLayout()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSms.SuspendLayout()
        Me.tabEmail.SuspendLayout()
        CType(Me.dmsChkFontBold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmsChkHoriz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWebPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 403)
        Me.StatusBar1.Size = New System.Drawing.Size(714, 24)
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
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(544, 360)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 13
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(512, 376)
        Me.TabControl1.TabIndex = 5
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabJangoMail, Me.tabSms, Me.tabEmail, Me.tabWebPage})
        '
        'tabJangoMail
        '
        Me.tabJangoMail.Controls.Add(Me.DmsLookup1)
        Me.tabJangoMail.Controls.Add(Me.DmsCheckBox5)
        Me.tabJangoMail.Controls.Add(Me.DmsCheckBox4)
        Me.tabJangoMail.Controls.Add(Me.DmsCheckBox3)
        Me.tabJangoMail.Controls.Add(Me.Label21)
        Me.tabJangoMail.Controls.Add(Me.Label8)
        Me.tabJangoMail.Controls.Add(Me.Label3)
        Me.tabJangoMail.Controls.Add(Me.Label1)
        Me.tabJangoMail.Controls.Add(Me.DmsTextBox4)
        Me.tabJangoMail.Controls.Add(Me.DmsTextBox3)
        Me.tabJangoMail.Controls.Add(Me.DmsTextBox1)
        Me.tabJangoMail.Controls.Add(Me.btnCheckId)
        Me.tabJangoMail.Controls.Add(Me.txtGroup)
        Me.tabJangoMail.Controls.Add(Me.txtPassword)
        Me.tabJangoMail.Controls.Add(Me.txtUsername)
        Me.tabJangoMail.Controls.Add(Me.txtUserid)
        Me.tabJangoMail.Controls.Add(Me.Label12)
        Me.tabJangoMail.Controls.Add(Me.Label11)
        Me.tabJangoMail.Controls.Add(Me.Label10)
        Me.tabJangoMail.Controls.Add(Me.Label9)
        Me.tabJangoMail.Name = "tabJangoMail"
        Me.tabJangoMail.Size = New System.Drawing.Size(506, 348)
        Me.tabJangoMail.Text = "Jango Mail Setup         "
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 7
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = New String() {"Low", "Medium", "High"}
        Me.DmsLookup1.DmsRecordName = "jangoConfig"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(80, 243)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(120, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 12
        Me.DmsLookup1.Value = New String() {"1", "2", "3"}
        Me.DmsLookup1.Vmc = 0
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 6
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = "Flat"
        Me.DmsCheckBox5.Location = New System.Drawing.Point(360, 275)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Track Clicks"
        Me.DmsCheckBox5.RecordName = "jangoConfig"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(104, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 21
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 0
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 5
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(216, 275)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Track Opens"
        Me.DmsCheckBox4.RecordName = "jangoConfig"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(104, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 20
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 0
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 4
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(80, 275)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Read Receipt"
        Me.DmsCheckBox3.RecordName = "jangoConfig"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(104, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 19
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 0
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(32, 243)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 13)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "Priority"
        Me.Label21.TextAlign = "TopRight"
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 211)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Reply To"
        Me.Label8.TextAlign = "TopRight"
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(40, 179)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "BCC"
        Me.Label3.TextAlign = "TopRight"
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(48, 147)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "CC"
        Me.Label1.TextAlign = "TopRight"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 3
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(80, 211)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "jangoConfig"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(384, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 11
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 2
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(80, 179)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "jangoConfig"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(384, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 10
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(80, 147)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "jangoConfig"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(384, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 9
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'btnCheckId
        '
        Me.btnCheckId.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckId.Appearance.Options.UseFont = True
        Me.btnCheckId.DefaultButton = False
        Me.btnCheckId.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheckId.Location = New System.Drawing.Point(216, 82)
        Me.btnCheckId.Name = "btnCheckId"
        Me.btnCheckId.Size = New System.Drawing.Size(80, 23)
        Me.btnCheckId.TabIndex = 8
        Me.btnCheckId.Text = "Check User ID"
        Me.btnCheckId.UseVisualStyleBackColor = False
        '
        'txtGroup
        '
        Me.txtGroup.Amc = 4
        Me.txtGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup.IsSage = False
        Me.txtGroup.Location = New System.Drawing.Point(80, 114)
        Me.txtGroup.MultiLine = False
        Me.txtGroup.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.Password = False
        Me.txtGroup.RecordName = "jango"
        Me.txtGroup.SelectionStart = 0
        Me.txtGroup.Size = New System.Drawing.Size(121, 24)
        Me.txtGroup.Svmc = 0
        Me.txtGroup.TabIndex = 8
        Me.txtGroup.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtGroup.Vmc = 0
        '
        'txtPassword
        '
        Me.txtPassword.Amc = 2
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.IsSage = False
        Me.txtPassword.Location = New System.Drawing.Point(80, 50)
        Me.txtPassword.MultiLine = False
        Me.txtPassword.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Password = False
        Me.txtPassword.RecordName = "jango"
        Me.txtPassword.SelectionStart = 0
        Me.txtPassword.Size = New System.Drawing.Size(216, 24)
        Me.txtPassword.Svmc = 0
        Me.txtPassword.TabIndex = 6
        Me.txtPassword.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtPassword.Vmc = 0
        '
        'txtUsername
        '
        Me.txtUsername.Amc = 1
        Me.txtUsername.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.IsSage = False
        Me.txtUsername.Location = New System.Drawing.Point(80, 18)
        Me.txtUsername.MultiLine = False
        Me.txtUsername.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Password = False
        Me.txtUsername.RecordName = "jango"
        Me.txtUsername.SelectionStart = 0
        Me.txtUsername.Size = New System.Drawing.Size(216, 24)
        Me.txtUsername.Svmc = 0
        Me.txtUsername.TabIndex = 5
        Me.txtUsername.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtUsername.Vmc = 0
        '
        'txtUserid
        '
        Me.txtUserid.Amc = 3
        Me.txtUserid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserid.IsSage = False
        Me.txtUserid.Location = New System.Drawing.Point(80, 82)
        Me.txtUserid.MultiLine = False
        Me.txtUserid.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtUserid.Name = "txtUserid"
        Me.txtUserid.Password = False
        Me.txtUserid.RecordName = "jango"
        Me.txtUserid.SelectionStart = 0
        Me.txtUserid.Size = New System.Drawing.Size(121, 24)
        Me.txtUserid.Svmc = 0
        Me.txtUserid.TabIndex = 7
        Me.txtUserid.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtUserid.Vmc = 0
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(16, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Password"
        Me.Label12.TextAlign = "TopRight"
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(16, 114)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Group ID"
        Me.Label11.TextAlign = "TopRight"
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(16, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Username"
        Me.Label10.TextAlign = "TopRight"
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(24, 82)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "User ID"
        Me.Label9.TextAlign = "TopRight"
        '
        'tabSms
        '
        Me.tabSms.Controls.Add(Me.txtSmsSubj)
        Me.tabSms.Controls.Add(Me.txtSms)
        Me.tabSms.Controls.Add(Me.Label5)
        Me.tabSms.Controls.Add(Me.Label6)
        Me.tabSms.Name = "tabSms"
        Me.tabSms.Size = New System.Drawing.Size(506, 348)
        Me.tabSms.Text = "SMS CSI Template         "
        '
        'txtSmsSubj
        '
        Me.txtSmsSubj.Location = New System.Drawing.Point(80, 237)
        Me.txtSmsSubj.Name = "txtSmsSubj"
        Me.txtSmsSubj.Size = New System.Drawing.Size(384, 21)
        Me.txtSmsSubj.TabIndex = 13
        Me.txtSmsSubj.Visible = False
        '
        'txtSms
        '
        Me.txtSms.Location = New System.Drawing.Point(80, 14)
        Me.txtSms.Multiline = True
        Me.txtSms.Name = "txtSms"
        Me.txtSms.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSms.Size = New System.Drawing.Size(384, 96)
        Me.txtSms.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(24, 237)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Subject"
        Me.Label5.TextAlign = "TopRight"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(40, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Body"
        Me.Label6.TextAlign = "TopRight"
        '
        'tabEmail
        '
        Me.tabEmail.Controls.Add(Me.txtEmail)
        Me.tabEmail.Controls.Add(Me.txtEmailSubj)
        Me.tabEmail.Controls.Add(Me.dmsCboLogoAlign)
        Me.tabEmail.Controls.Add(Me.txtLogofl)
        Me.tabEmail.Controls.Add(Me.Label20)
        Me.tabEmail.Controls.Add(Me.Label19)
        Me.tabEmail.Controls.Add(Me.Label18)
        Me.tabEmail.Controls.Add(Me.Label17)
        Me.tabEmail.Controls.Add(Me.Label16)
        Me.tabEmail.Controls.Add(Me.Label15)
        Me.tabEmail.Controls.Add(Me.Label14)
        Me.tabEmail.Controls.Add(Me.Label13)
        Me.tabEmail.Controls.Add(Me.dmsChkFontBold)
        Me.tabEmail.Controls.Add(Me.dmsCboFontColour)
        Me.tabEmail.Controls.Add(Me.dmsCboFontSize)
        Me.tabEmail.Controls.Add(Me.dmsCboFont)
        Me.tabEmail.Controls.Add(Me.dmsChkHoriz)
        Me.tabEmail.Controls.Add(Me.dmsCboSection)
        Me.tabEmail.Name = "tabEmail"
        Me.tabEmail.Size = New System.Drawing.Size(506, 348)
        Me.tabEmail.Text = "Email CSI Template         "
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(80, 144)
        Me.txtEmail.Multiline = True
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEmail.Size = New System.Drawing.Size(376, 104)
        Me.txtEmail.TabIndex = 21
        '
        'txtEmailSubj
        '
        Me.txtEmailSubj.Location = New System.Drawing.Point(80, 16)
        Me.txtEmailSubj.Name = "txtEmailSubj"
        Me.txtEmailSubj.Size = New System.Drawing.Size(384, 21)
        Me.txtEmailSubj.TabIndex = 20
        '
        'dmsCboLogoAlign
        '
        Me.dmsCboLogoAlign.Amc = 0
        Me.dmsCboLogoAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboLogoAlign.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsCboLogoAlign.ForeColor = System.Drawing.Color.Blue
        Me.dmsCboLogoAlign.Items.AddRange(New Object() {"Left", "Middle", "Right"})
        Me.dmsCboLogoAlign.Location = New System.Drawing.Point(376, 48)
        Me.dmsCboLogoAlign.Name = "dmsCboLogoAlign"
        Me.dmsCboLogoAlign.RecordName = Nothing
        Me.dmsCboLogoAlign.Size = New System.Drawing.Size(88, 21)
        Me.dmsCboLogoAlign.Svmc = 0
        Me.dmsCboLogoAlign.TabIndex = 19
        Me.dmsCboLogoAlign.Vmc = 0
        '
        'txtLogofl
        '
        Me.txtLogofl.Amc = 1
        Me.txtLogofl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLogofl.IsSage = False
        Me.txtLogofl.Location = New System.Drawing.Point(80, 48)
        Me.txtLogofl.MultiLine = False
        Me.txtLogofl.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtLogofl.Name = "txtLogofl"
        Me.txtLogofl.Password = False
        Me.txtLogofl.RecordName = "txtLogofl"
        Me.txtLogofl.SelectionStart = 0
        Me.txtLogofl.Size = New System.Drawing.Size(120, 24)
        Me.txtLogofl.Svmc = 0
        Me.txtLogofl.TabIndex = 18
        Me.txtLogofl.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtLogofl.Vmc = 0
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(8, 304)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 13)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "Font Colour"
        Me.Label20.TextAlign = "TopRight"
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(280, 264)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(69, 13)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Font Size (em)"
        Me.Label19.TextAlign = "TopRight"
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(16, 264)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 13)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "Font Style"
        Me.Label18.TextAlign = "TopRight"
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(40, 144)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(22, 13)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Text"
        Me.Label17.TextAlign = "TopRight"
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(24, 112)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 13)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Section"
        Me.Label16.TextAlign = "TopRight"
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(304, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Logo Align"
        Me.Label15.TextAlign = "TopRight"
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(16, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 13)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Logo File"
        Me.Label14.TextAlign = "TopRight"
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(24, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Subject"
        Me.Label13.TextAlign = "TopRight"
        '
        'dmsChkFontBold
        '
        Me.dmsChkFontBold.Amc = 0
        Me.dmsChkFontBold.CheckAlign = DevExpress.Utils.HorzAlignment.Center
        Me.dmsChkFontBold.enabled = False
        Me.dmsChkFontBold.FlatStyle = "Flat"
        Me.dmsChkFontBold.Location = New System.Drawing.Point(342, 304)
        Me.dmsChkFontBold.Name = "dmsChkFontBold"
        Me.dmsChkFontBold.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsChkFontBold.Properties.Appearance.Options.UseFont = True
        Me.dmsChkFontBold.Properties.Caption = "Bold"
        Me.dmsChkFontBold.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dmsChkFontBold.RecordName = Nothing
        Me.dmsChkFontBold.Size = New System.Drawing.Size(80, 19)
        Me.dmsChkFontBold.Svmc = 0
        Me.dmsChkFontBold.TabIndex = 9
        Me.dmsChkFontBold.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.dmsChkFontBold.TextImageRelation = Nothing
        Me.dmsChkFontBold.UseVisualStyleBackColor = False
        Me.dmsChkFontBold.Vmc = 0
        '
        'dmsCboFontColour
        '
        Me.dmsCboFontColour.Amc = 0
        Me.dmsCboFontColour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboFontColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsCboFontColour.ForeColor = System.Drawing.Color.Blue
        Me.dmsCboFontColour.Items.AddRange(New Object() {"Black", "Blue", "Dark Blue", "Red", "Green", "Orange", "Yellow"})
        Me.dmsCboFontColour.Location = New System.Drawing.Point(80, 304)
        Me.dmsCboFontColour.Name = "dmsCboFontColour"
        Me.dmsCboFontColour.RecordName = Nothing
        Me.dmsCboFontColour.Size = New System.Drawing.Size(120, 21)
        Me.dmsCboFontColour.Svmc = 0
        Me.dmsCboFontColour.TabIndex = 8
        Me.dmsCboFontColour.Vmc = 0
        '
        'dmsCboFontSize
        '
        Me.dmsCboFontSize.Amc = 0
        Me.dmsCboFontSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboFontSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsCboFontSize.ForeColor = System.Drawing.Color.Blue
        Me.dmsCboFontSize.Items.AddRange(New Object() {"0.7", "0.8", "0.9", "1.0", "1.2", "1.4"})
        Me.dmsCboFontSize.Location = New System.Drawing.Point(376, 264)
        Me.dmsCboFontSize.Name = "dmsCboFontSize"
        Me.dmsCboFontSize.RecordName = Nothing
        Me.dmsCboFontSize.Size = New System.Drawing.Size(88, 21)
        Me.dmsCboFontSize.Svmc = 0
        Me.dmsCboFontSize.TabIndex = 7
        Me.dmsCboFontSize.Vmc = 0
        '
        'dmsCboFont
        '
        Me.dmsCboFont.Amc = 1
        Me.dmsCboFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsCboFont.ForeColor = System.Drawing.Color.Blue
        Me.dmsCboFont.Items.AddRange(New Object() {"Arial", "Tahoma", "Verdana", "Helvetica"})
        Me.dmsCboFont.Location = New System.Drawing.Point(80, 264)
        Me.dmsCboFont.Name = "dmsCboFont"
        Me.dmsCboFont.RecordName = "dmsCboFont"
        Me.dmsCboFont.Size = New System.Drawing.Size(120, 21)
        Me.dmsCboFont.Svmc = 0
        Me.dmsCboFont.TabIndex = 6
        Me.dmsCboFont.Vmc = 0
        '
        'dmsChkHoriz
        '
        Me.dmsChkHoriz.Amc = 0
        Me.dmsChkHoriz.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.dmsChkHoriz.enabled = True
        Me.dmsChkHoriz.FlatStyle = "Flat"
        Me.dmsChkHoriz.Location = New System.Drawing.Point(80, 80)
        Me.dmsChkHoriz.Name = "dmsChkHoriz"
        Me.dmsChkHoriz.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsChkHoriz.Properties.Appearance.Options.UseFont = True
        Me.dmsChkHoriz.Properties.Caption = "Horizontal Line After Heading"
        Me.dmsChkHoriz.RecordName = Nothing
        Me.dmsChkHoriz.Size = New System.Drawing.Size(176, 19)
        Me.dmsChkHoriz.Svmc = 0
        Me.dmsChkHoriz.TabIndex = 3
        Me.dmsChkHoriz.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.dmsChkHoriz.TextImageRelation = Nothing
        Me.dmsChkHoriz.UseVisualStyleBackColor = False
        Me.dmsChkHoriz.Vmc = 0
        '
        'dmsCboSection
        '
        Me.dmsCboSection.Amc = 0
        Me.dmsCboSection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dmsCboSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsCboSection.ForeColor = System.Drawing.Color.Blue
        Me.dmsCboSection.ItemHeight = 13
        Me.dmsCboSection.Items.AddRange(New Object() {"Header", "Body", "Footer"})
        Me.dmsCboSection.Location = New System.Drawing.Point(80, 112)
        Me.dmsCboSection.Name = "dmsCboSection"
        Me.dmsCboSection.RecordName = Nothing
        Me.dmsCboSection.Size = New System.Drawing.Size(120, 21)
        Me.dmsCboSection.Svmc = 0
        Me.dmsCboSection.TabIndex = 4
        Me.dmsCboSection.Vmc = 0
        '
        'tabWebPage
        '
        Me.tabWebPage.Controls.Add(Me.Label7)
        Me.tabWebPage.Controls.Add(Me.DmsTextBox2)
        Me.tabWebPage.Controls.Add(Me.lblWelcome)
        Me.tabWebPage.Controls.Add(Me.txtWeb)
        Me.tabWebPage.Name = "tabWebPage"
        Me.tabWebPage.Size = New System.Drawing.Size(506, 348)
        Me.tabWebPage.Text = "Web Page Setup         "
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(24, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "URL"
        Me.Label7.TextAlign = "TopRight"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(80, 16)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "web"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(384, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 8
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'lblWelcome
        '
        Me.lblWelcome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWelcome.ImageAlign = Nothing
        Me.lblWelcome.Location = New System.Drawing.Point(16, 56)
        Me.lblWelcome.Name = "lblWelcome"
        Me.lblWelcome.Size = New System.Drawing.Size(88, 13)
        Me.lblWelcome.TabIndex = 7
        Me.lblWelcome.Text = "Welcome Message"
        Me.lblWelcome.TextAlign = "TopRight"
        '
        'txtWeb
        '
        Me.txtWeb.Amc = 1
        Me.txtWeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeb.IsSage = False
        Me.txtWeb.Location = New System.Drawing.Point(80, 56)
        Me.txtWeb.MultiLine = True
        Me.txtWeb.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.txtWeb.Name = "txtWeb"
        Me.txtWeb.Password = False
        Me.txtWeb.RecordName = "web"
        Me.txtWeb.SelectionStart = 0
        Me.txtWeb.Size = New System.Drawing.Size(384, 88)
        Me.txtWeb.Svmc = 0
        Me.txtWeb.TabIndex = 6
        Me.txtWeb.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtWeb.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(544, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Insert Substitution"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'tblSub
        '
        Me.tblSub.AllowManualSort = False
        Me.tblSub.AllowMultiSelect = False
        Me.tblSub.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSub.Appearance.Options.UseFont = True
        Me.tblSub.Backcolor = System.Drawing.Color.Empty
        Me.tblSub.Checked = False
        Me.tblSub.Cols = 0
        Me.tblSub.ColumnAutoSize = True
        Me.tblSub.DmsDataControl = Nothing
        Me.tblSub.Location = New System.Drawing.Point(544, 32)
        Me.tblSub.Name = "tblSub"
        Me.tblSub.NoRefresh = False
        Me.tblSub.Size = New System.Drawing.Size(152, 150)
        Me.tblSub.TabIndex = 7
        Me.tblSub.TableStyle = DorleVo.DmsTable.Style.PropertySheet
        '
        'txtLogoFile
        '
        Me.txtLogoFile.Location = New System.Drawing.Point(112, 48)
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Size = New System.Drawing.Size(120, 20)
        Me.txtLogoFile.TabIndex = 19
        Me.txtLogoFile.Text = "TextBox1"
        '
        'frmCsiSetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(714, 427)
        Me.Controls.Add(Me.tblSub)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCsiSetup"
        Me.Text = "frmCsiSetup"
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.tblSub, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabJangoMail.ResumeLayout(False)
        Me.tabJangoMail.PerformLayout()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSms.ResumeLayout(False)
        Me.tabSms.PerformLayout()
        Me.tabEmail.ResumeLayout(False)
        Me.tabEmail.PerformLayout()
        CType(Me.dmsChkFontBold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmsChkHoriz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWebPage.ResumeLayout(False)
        Me.tabWebPage.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
