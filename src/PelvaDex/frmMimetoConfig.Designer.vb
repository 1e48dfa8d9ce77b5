Imports DorleVo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMimetoConfig
    Inherits TalvoTia.frmDmsBase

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMimetoConfig))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtDocMailMaxCost = New DorleVo.DmsTextBox
        Me.Label13 = New DorleVo.DmsLabel
        Me.txtDocMailFolder = New DorleVo.DmsTextBox
        Me.txtDocMailSuccessEmail = New DorleVo.DmsTextBox
        Me.txtDocMailErrorEmail = New DorleVo.DmsTextBox
        Me.Label12 = New DorleVo.DmsLabel
        Me.Label11 = New DorleVo.DmsLabel
        Me.Label10 = New DorleVo.DmsLabel
        Me.txtDocMailPassword = New DorleVo.DmsTextBox
        Me.txtDocmailUser = New DorleVo.DmsTextBox
        Me.Label9 = New DorleVo.DmsLabel
        Me.Label8 = New DorleVo.DmsLabel
        Me.Label7 = New DorleVo.DmsLabel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnReset = New DorleVo.DmsButton
        Me.btnMethRemove = New DorleVo.DmsButton
        Me.btnMethAdd = New DorleVo.DmsButton
        Me.Label6 = New DorleVo.DmsLabel
        Me.tblContactMethods = New DorleVo.DmsTable
        Me.Label5 = New DorleVo.DmsLabel
        Me.Label1 = New DorleVo.DmsLabel
        Me.txtLead = New DorleVo.DmsTextBox
        Me.Label2 = New DorleVo.DmsLabel
        Me.chkService = New System.Windows.Forms.CheckBox
        Me.chkMot = New System.Windows.Forms.CheckBox
        Me.chkVhc = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New DorleVo.DmsLabel
        Me.Label3 = New DorleVo.DmsLabel
        Me.txtBranch = New DorleVo.DmsTextBox
        Me.btnBranchChange = New DorleVo.DmsButton
        Me.rbOvernight = New System.Windows.Forms.RadioButton
        Me.rbThirdParty = New System.Windows.Forms.RadioButton
        Me.btnImportRules = New DorleVo.DmsButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.chkJangoService = New System.Windows.Forms.CheckBox
        Me.txtJangoUserNumber = New DorleVo.DmsTextBox
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.txtJangoPassword = New DorleVo.DmsTextBox
        Me.txtJangoUser = New DorleVo.DmsTextBox
        Me.Label17 = New DorleVo.DmsLabel
        Me.Label16 = New DorleVo.DmsLabel
        Me.Label15 = New DorleVo.DmsLabel
        Me.Label14 = New DorleVo.DmsLabel
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 706)
        Me.StatusBar1.Size = New System.Drawing.Size(1008, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(504, 688)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Global Settings"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtDocMailMaxCost)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.txtDocMailFolder)
        Me.Panel3.Controls.Add(Me.txtDocMailSuccessEmail)
        Me.Panel3.Controls.Add(Me.txtDocMailErrorEmail)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.txtDocMailPassword)
        Me.Panel3.Controls.Add(Me.txtDocmailUser)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Location = New System.Drawing.Point(8, 232)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(488, 440)
        Me.Panel3.TabIndex = 11
        '
        'txtDocMailMaxCost
        '
        Me.txtDocMailMaxCost.Amc = 6
        Me.txtDocMailMaxCost.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.txtDocMailMaxCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocMailMaxCost.IsSage = False
        Me.txtDocMailMaxCost.Location = New System.Drawing.Point(376, 160)
        Me.txtDocMailMaxCost.MultiLine = False
        Me.txtDocMailMaxCost.MultiLineSeperator = "ü"
        Me.txtDocMailMaxCost.Name = "txtDocMailMaxCost"
        Me.txtDocMailMaxCost.Password = False
        Me.txtDocMailMaxCost.RecordName = "docmail"
        Me.txtDocMailMaxCost.SelectionStart = 0
        Me.txtDocMailMaxCost.Size = New System.Drawing.Size(104, 24)
        Me.txtDocMailMaxCost.Svmc = 0
        Me.txtDocMailMaxCost.TabIndex = 9
        Me.txtDocMailMaxCost.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtDocMailMaxCost.Vmc = 0
        '
        'Label13
        '
        Me.Label13.ForeColor = Nothing
        Me.Label13.Location = New System.Drawing.Point(312, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 16)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Cost Limit"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDocMailFolder
        '
        Me.txtDocMailFolder.Amc = 5
        Me.txtDocMailFolder.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.txtDocMailFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocMailFolder.IsSage = False
        Me.txtDocMailFolder.Location = New System.Drawing.Point(120, 128)
        Me.txtDocMailFolder.MultiLine = False
        Me.txtDocMailFolder.MultiLineSeperator = "ü"
        Me.txtDocMailFolder.Name = "txtDocMailFolder"
        Me.txtDocMailFolder.Password = False
        Me.txtDocMailFolder.RecordName = "docmail"
        Me.txtDocMailFolder.SelectionStart = 0
        Me.txtDocMailFolder.Size = New System.Drawing.Size(360, 24)
        Me.txtDocMailFolder.Svmc = 0
        Me.txtDocMailFolder.TabIndex = 8
        Me.txtDocMailFolder.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtDocMailFolder.Vmc = 0
        '
        'txtDocMailSuccessEmail
        '
        Me.txtDocMailSuccessEmail.Amc = 4
        Me.txtDocMailSuccessEmail.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.txtDocMailSuccessEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocMailSuccessEmail.IsSage = False
        Me.txtDocMailSuccessEmail.Location = New System.Drawing.Point(120, 104)
        Me.txtDocMailSuccessEmail.MultiLine = False
        Me.txtDocMailSuccessEmail.MultiLineSeperator = "ü"
        Me.txtDocMailSuccessEmail.Name = "txtDocMailSuccessEmail"
        Me.txtDocMailSuccessEmail.Password = False
        Me.txtDocMailSuccessEmail.RecordName = "docmail"
        Me.txtDocMailSuccessEmail.SelectionStart = 0
        Me.txtDocMailSuccessEmail.Size = New System.Drawing.Size(360, 24)
        Me.txtDocMailSuccessEmail.Svmc = 0
        Me.txtDocMailSuccessEmail.TabIndex = 7
        Me.txtDocMailSuccessEmail.Type = DorleVo.DmsTextBox.DataType.Email
        Me.txtDocMailSuccessEmail.Vmc = 0
        '
        'txtDocMailErrorEmail
        '
        Me.txtDocMailErrorEmail.Amc = 3
        Me.txtDocMailErrorEmail.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.txtDocMailErrorEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocMailErrorEmail.IsSage = False
        Me.txtDocMailErrorEmail.Location = New System.Drawing.Point(120, 80)
        Me.txtDocMailErrorEmail.MultiLine = False
        Me.txtDocMailErrorEmail.MultiLineSeperator = "ü"
        Me.txtDocMailErrorEmail.Name = "txtDocMailErrorEmail"
        Me.txtDocMailErrorEmail.Password = False
        Me.txtDocMailErrorEmail.RecordName = "docmail"
        Me.txtDocMailErrorEmail.SelectionStart = 0
        Me.txtDocMailErrorEmail.Size = New System.Drawing.Size(360, 24)
        Me.txtDocMailErrorEmail.Svmc = 0
        Me.txtDocMailErrorEmail.TabIndex = 6
        Me.txtDocMailErrorEmail.Type = DorleVo.DmsTextBox.DataType.Email
        Me.txtDocMailErrorEmail.Vmc = 0
        '
        'Label12
        '
        Me.Label12.ForeColor = Nothing
        Me.Label12.Location = New System.Drawing.Point(24, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 16)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Templates Folder"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.ForeColor = Nothing
        Me.Label11.Location = New System.Drawing.Point(24, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 16)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Email on Success"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.ForeColor = Nothing
        Me.Label10.Location = New System.Drawing.Point(24, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 16)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Email on Error"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDocMailPassword
        '
        Me.txtDocMailPassword.Amc = 2
        Me.txtDocMailPassword.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.txtDocMailPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocMailPassword.IsSage = False
        Me.txtDocMailPassword.Location = New System.Drawing.Point(376, 48)
        Me.txtDocMailPassword.MultiLine = False
        Me.txtDocMailPassword.MultiLineSeperator = "ü"
        Me.txtDocMailPassword.Name = "txtDocMailPassword"
        Me.txtDocMailPassword.Password = True
        Me.txtDocMailPassword.RecordName = "docmail"
        Me.txtDocMailPassword.SelectionStart = 0
        Me.txtDocMailPassword.Size = New System.Drawing.Size(104, 24)
        Me.txtDocMailPassword.Svmc = 0
        Me.txtDocMailPassword.TabIndex = 5
        Me.txtDocMailPassword.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtDocMailPassword.Vmc = 0
        '
        'txtDocmailUser
        '
        Me.txtDocmailUser.Amc = 1
        Me.txtDocmailUser.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.txtDocmailUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocmailUser.IsSage = False
        Me.txtDocmailUser.Location = New System.Drawing.Point(376, 24)
        Me.txtDocmailUser.MultiLine = False
        Me.txtDocmailUser.MultiLineSeperator = "ü"
        Me.txtDocmailUser.Name = "txtDocmailUser"
        Me.txtDocmailUser.Password = False
        Me.txtDocmailUser.RecordName = "docmail"
        Me.txtDocmailUser.SelectionStart = 0
        Me.txtDocmailUser.Size = New System.Drawing.Size(104, 24)
        Me.txtDocmailUser.Svmc = 0
        Me.txtDocmailUser.TabIndex = 4
        Me.txtDocmailUser.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtDocmailUser.Vmc = 0
        '
        'Label9
        '
        Me.Label9.ForeColor = Nothing
        Me.Label9.Location = New System.Drawing.Point(320, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Password"
        '
        'Label8
        '
        Me.Label8.ForeColor = Nothing
        Me.Label8.Location = New System.Drawing.Point(320, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Username"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Click-To-Mail"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnReset)
        Me.Panel2.Controls.Add(Me.btnMethRemove)
        Me.Panel2.Controls.Add(Me.btnMethAdd)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.tblContactMethods)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(8, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(488, 208)
        Me.Panel2.TabIndex = 10
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.Color.MediumBlue
        Me.btnReset.DefaultButton = False
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.White
        Me.btnReset.Location = New System.Drawing.Point(224, 168)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(80, 24)
        Me.btnReset.TabIndex = 3
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'btnMethRemove
        '
        Me.btnMethRemove.BackColor = System.Drawing.Color.MediumBlue
        Me.btnMethRemove.DefaultButton = False
        Me.btnMethRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMethRemove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMethRemove.ForeColor = System.Drawing.Color.White
        Me.btnMethRemove.Location = New System.Drawing.Point(400, 168)
        Me.btnMethRemove.Name = "btnMethRemove"
        Me.btnMethRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnMethRemove.TabIndex = 2
        Me.btnMethRemove.Text = "Remove"
        Me.btnMethRemove.UseVisualStyleBackColor = False
        '
        'btnMethAdd
        '
        Me.btnMethAdd.BackColor = System.Drawing.Color.MediumBlue
        Me.btnMethAdd.DefaultButton = False
        Me.btnMethAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMethAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMethAdd.ForeColor = System.Drawing.Color.White
        Me.btnMethAdd.Location = New System.Drawing.Point(312, 168)
        Me.btnMethAdd.Name = "btnMethAdd"
        Me.btnMethAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnMethAdd.TabIndex = 1
        Me.btnMethAdd.Text = "Add"
        Me.btnMethAdd.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = Nothing
        Me.Label6.Location = New System.Drawing.Point(128, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(312, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Double-Click to edit"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tblContactMethods
        '
        Me.tblContactMethods.AllowManualSort = False
        Me.tblContactMethods.AllowMultiSelect = False
        Me.tblContactMethods.Backcolor = System.Drawing.Color.Empty
        Me.tblContactMethods.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblContactMethods.Checked = False
        Me.tblContactMethods.Cols = 5
        Me.tblContactMethods.ColumnAutoSize = True
        Me.tblContactMethods.DmsDataControl = Nothing
        Me.tblContactMethods.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblContactMethods.Location = New System.Drawing.Point(8, 40)
        Me.tblContactMethods.Name = "tblContactMethods"
        Me.tblContactMethods.NoRefresh = False
        Me.tblContactMethods.Size = New System.Drawing.Size(472, 120)
        Me.tblContactMethods.TabIndex = 12
        Me.tblContactMethods.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Contact Methods"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.ForeColor = Nothing
        Me.Label1.Location = New System.Drawing.Point(64, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Selection Lead Time:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLead
        '
        Me.txtLead.Amc = 2
        Me.txtLead.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.txtLead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLead.IsSage = False
        Me.txtLead.Location = New System.Drawing.Point(176, 144)
        Me.txtLead.MultiLine = False
        Me.txtLead.MultiLineSeperator = "ü"
        Me.txtLead.Name = "txtLead"
        Me.txtLead.Password = False
        Me.txtLead.RecordName = "branch"
        Me.txtLead.SelectionStart = 0
        Me.txtLead.Size = New System.Drawing.Size(48, 24)
        Me.txtLead.Svmc = 0
        Me.txtLead.TabIndex = 15
        Me.txtLead.Type = DorleVo.DmsTextBox.DataType.WholeNumber
        Me.txtLead.Vmc = 0
        '
        'Label2
        '
        Me.Label2.ForeColor = Nothing
        Me.Label2.Location = New System.Drawing.Point(232, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Days"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkService
        '
        Me.chkService.Checked = True
        Me.chkService.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkService.Location = New System.Drawing.Point(296, 40)
        Me.chkService.Name = "chkService"
        Me.chkService.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkService.Size = New System.Drawing.Size(128, 16)
        Me.chkService.TabIndex = 12
        Me.chkService.Text = "Include Service Jobs"
        '
        'chkMot
        '
        Me.chkMot.Checked = True
        Me.chkMot.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkMot.Location = New System.Drawing.Point(288, 64)
        Me.chkMot.Name = "chkMot"
        Me.chkMot.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkMot.Size = New System.Drawing.Size(136, 16)
        Me.chkMot.TabIndex = 12
        Me.chkMot.Text = "Include MOT Jobs"
        '
        'chkVhc
        '
        Me.chkVhc.Checked = True
        Me.chkVhc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkVhc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkVhc.Location = New System.Drawing.Point(312, 88)
        Me.chkVhc.Name = "chkVhc"
        Me.chkVhc.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkVhc.Size = New System.Drawing.Size(112, 16)
        Me.chkVhc.TabIndex = 13
        Me.chkVhc.Text = "Include VHC Jobs"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.Panel4)
        Me.GroupBox2.Location = New System.Drawing.Point(528, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(464, 688)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Branch Specific Settings"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtBranch)
        Me.Panel1.Controls.Add(Me.btnBranchChange)
        Me.Panel1.Controls.Add(Me.chkService)
        Me.Panel1.Controls.Add(Me.chkMot)
        Me.Panel1.Controls.Add(Me.chkVhc)
        Me.Panel1.Controls.Add(Me.rbOvernight)
        Me.Panel1.Controls.Add(Me.txtLead)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.rbThirdParty)
        Me.Panel1.Controls.Add(Me.btnImportRules)
        Me.Panel1.Location = New System.Drawing.Point(8, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(448, 264)
        Me.Panel1.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Run Control"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.ForeColor = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Branch"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBranch
        '
        Me.txtBranch.Amc = 1
        Me.txtBranch.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.txtBranch.Enabled = False
        Me.txtBranch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBranch.IsSage = False
        Me.txtBranch.Location = New System.Drawing.Point(56, 40)
        Me.txtBranch.MultiLine = False
        Me.txtBranch.MultiLineSeperator = "ü"
        Me.txtBranch.Name = "txtBranch"
        Me.txtBranch.Password = False
        Me.txtBranch.RecordName = "branch"
        Me.txtBranch.SelectionStart = 0
        Me.txtBranch.Size = New System.Drawing.Size(216, 24)
        Me.txtBranch.Svmc = 0
        Me.txtBranch.TabIndex = 10
        Me.txtBranch.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtBranch.Vmc = 0
        '
        'btnBranchChange
        '
        Me.btnBranchChange.BackColor = System.Drawing.Color.MediumBlue
        Me.btnBranchChange.DefaultButton = False
        Me.btnBranchChange.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBranchChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBranchChange.ForeColor = System.Drawing.Color.White
        Me.btnBranchChange.Location = New System.Drawing.Point(200, 72)
        Me.btnBranchChange.Name = "btnBranchChange"
        Me.btnBranchChange.Size = New System.Drawing.Size(72, 24)
        Me.btnBranchChange.TabIndex = 11
        Me.btnBranchChange.Text = "Change"
        Me.btnBranchChange.UseVisualStyleBackColor = False
        '
        'rbOvernight
        '
        Me.rbOvernight.Checked = True
        Me.rbOvernight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbOvernight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbOvernight.Location = New System.Drawing.Point(32, 120)
        Me.rbOvernight.Name = "rbOvernight"
        Me.rbOvernight.Size = New System.Drawing.Size(240, 24)
        Me.rbOvernight.TabIndex = 14
        Me.rbOvernight.TabStop = True
        Me.rbOvernight.Text = "Automatic Overnight Selection (Default)"
        '
        'rbThirdParty
        '
        Me.rbThirdParty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbThirdParty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbThirdParty.Location = New System.Drawing.Point(32, 184)
        Me.rbThirdParty.Name = "rbThirdParty"
        Me.rbThirdParty.Size = New System.Drawing.Size(264, 24)
        Me.rbThirdParty.TabIndex = 16
        Me.rbThirdParty.Text = "Third Party CSV Imports (eg POLK)"
        '
        'btnImportRules
        '
        Me.btnImportRules.BackColor = System.Drawing.Color.MediumBlue
        Me.btnImportRules.DefaultButton = False
        Me.btnImportRules.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImportRules.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportRules.ForeColor = System.Drawing.Color.White
        Me.btnImportRules.Location = New System.Drawing.Point(32, 216)
        Me.btnImportRules.Name = "btnImportRules"
        Me.btnImportRules.Size = New System.Drawing.Size(104, 24)
        Me.btnImportRules.TabIndex = 17
        Me.btnImportRules.Text = "Edit Import Rules"
        Me.btnImportRules.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.chkJangoService)
        Me.Panel4.Controls.Add(Me.txtJangoUserNumber)
        Me.Panel4.Controls.Add(Me.DmsButton1)
        Me.Panel4.Controls.Add(Me.txtJangoPassword)
        Me.Panel4.Controls.Add(Me.txtJangoUser)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Location = New System.Drawing.Point(8, 296)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(448, 216)
        Me.Panel4.TabIndex = 12
        '
        'chkJangoService
        '
        Me.chkJangoService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkJangoService.Location = New System.Drawing.Point(16, 128)
        Me.chkJangoService.Name = "chkJangoService"
        Me.chkJangoService.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkJangoService.Size = New System.Drawing.Size(240, 24)
        Me.chkJangoService.TabIndex = 21
        Me.chkJangoService.Text = "Transactional Email for Service Reminders"
        '
        'txtJangoUserNumber
        '
        Me.txtJangoUserNumber.Amc = 3
        Me.txtJangoUserNumber.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.txtJangoUserNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJangoUserNumber.IsSage = False
        Me.txtJangoUserNumber.Location = New System.Drawing.Point(96, 80)
        Me.txtJangoUserNumber.MultiLine = False
        Me.txtJangoUserNumber.MultiLineSeperator = "ü"
        Me.txtJangoUserNumber.Name = "txtJangoUserNumber"
        Me.txtJangoUserNumber.Password = False
        Me.txtJangoUserNumber.RecordName = "jangomail"
        Me.txtJangoUserNumber.SelectionStart = 0
        Me.txtJangoUserNumber.Size = New System.Drawing.Size(104, 24)
        Me.txtJangoUserNumber.Svmc = 0
        Me.txtJangoUserNumber.TabIndex = 20
        Me.txtJangoUserNumber.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtJangoUserNumber.Vmc = 0
        '
        'DmsButton1
        '
        Me.DmsButton1.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.Location = New System.Drawing.Point(328, 72)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(112, 24)
        Me.DmsButton1.TabIndex = 22
        Me.DmsButton1.Text = "Jangmail Lookup"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'txtJangoPassword
        '
        Me.txtJangoPassword.Amc = 2
        Me.txtJangoPassword.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.txtJangoPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJangoPassword.IsSage = False
        Me.txtJangoPassword.Location = New System.Drawing.Point(280, 40)
        Me.txtJangoPassword.MultiLine = False
        Me.txtJangoPassword.MultiLineSeperator = "ü"
        Me.txtJangoPassword.Name = "txtJangoPassword"
        Me.txtJangoPassword.Password = True
        Me.txtJangoPassword.RecordName = "jangomail"
        Me.txtJangoPassword.SelectionStart = 0
        Me.txtJangoPassword.Size = New System.Drawing.Size(160, 24)
        Me.txtJangoPassword.Svmc = 0
        Me.txtJangoPassword.TabIndex = 19
        Me.txtJangoPassword.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtJangoPassword.Vmc = 0
        '
        'txtJangoUser
        '
        Me.txtJangoUser.Amc = 1
        Me.txtJangoUser.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.txtJangoUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJangoUser.IsSage = False
        Me.txtJangoUser.Location = New System.Drawing.Point(280, 16)
        Me.txtJangoUser.MultiLine = False
        Me.txtJangoUser.MultiLineSeperator = "ü"
        Me.txtJangoUser.Name = "txtJangoUser"
        Me.txtJangoUser.Password = False
        Me.txtJangoUser.RecordName = "jangomail"
        Me.txtJangoUser.SelectionStart = 0
        Me.txtJangoUser.Size = New System.Drawing.Size(160, 24)
        Me.txtJangoUser.Svmc = 0
        Me.txtJangoUser.TabIndex = 18
        Me.txtJangoUser.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtJangoUser.Vmc = 0
        '
        'Label17
        '
        Me.Label17.ForeColor = Nothing
        Me.Label17.Location = New System.Drawing.Point(16, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 16)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "User Number"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.ForeColor = Nothing
        Me.Label16.Location = New System.Drawing.Point(216, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Password"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.ForeColor = Nothing
        Me.Label15.Location = New System.Drawing.Point(216, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 16)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Username"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = Nothing
        Me.Label14.Location = New System.Drawing.Point(16, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 24)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Jangomail"
        '
        'frmMimetoConfig
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmMimetoConfig"
        Me.Text = "Aftersales Contact Management Setup"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents txtLead As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents chkService As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbOvernight As System.Windows.Forms.RadioButton
    Friend WithEvents btnImportRules As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents btnBranchChange As DorleVo.DmsButton
    Friend WithEvents rbThirdParty As System.Windows.Forms.RadioButton
    Friend WithEvents txtBranch As DorleVo.DmsTextBox
    Friend WithEvents chkMot As System.Windows.Forms.CheckBox
    Friend WithEvents chkVhc As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents tblContactMethods As DorleVo.DmsTable
    Friend WithEvents btnMethAdd As DorleVo.DmsButton
    Friend WithEvents btnMethRemove As DorleVo.DmsButton
    Friend WithEvents btnReset As DorleVo.DmsButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents txtDocmailUser As DorleVo.DmsTextBox
    Friend WithEvents txtDocMailPassword As DorleVo.DmsTextBox
    Friend WithEvents txtDocMailErrorEmail As DorleVo.DmsTextBox
    Friend WithEvents txtDocMailSuccessEmail As DorleVo.DmsTextBox
    Friend WithEvents txtDocMailFolder As DorleVo.DmsTextBox
    Friend WithEvents txtDocMailMaxCost As DorleVo.DmsTextBox
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents txtJangoUser As DorleVo.DmsTextBox
    Friend WithEvents txtJangoPassword As DorleVo.DmsTextBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents txtJangoUserNumber As DorleVo.DmsTextBox
    Friend WithEvents chkJangoService As System.Windows.Forms.CheckBox
End Class
