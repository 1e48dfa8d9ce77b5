<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JudgeServiceSettings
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JudgeServiceSettings))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.cbFrequency = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.cbType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSaveClose = New DorleVo.DmsButton()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsBranchList1 = New DorleVo.DmsBranchList()
        Me.rdgSelection = New DevExpress.XtraEditors.RadioGroup()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsBranchList2 = New DorleVo.DmsBranchList()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsBranchList3 = New DorleVo.DmsBranchList()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnAdd = New DorleVo.DmsButton()
        Me.BtnDeleteEmail = New DorleVo.DmsButton()
        Me.RptEmailToForward = New DorleVo.DmsReport()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.setting21 = New System.Windows.Forms.CheckBox()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        CType(Me.cbFrequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.rdgSelection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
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
        'cbFrequency
        '
        Me.cbFrequency.Location = New System.Drawing.Point(131, 103)
        Me.cbFrequency.Name = "cbFrequency"
        Me.cbFrequency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbFrequency.Properties.Items.AddRange(New Object() {"Daily", "Weekly"})
        Me.cbFrequency.Size = New System.Drawing.Size(126, 20)
        Me.cbFrequency.TabIndex = 9
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 3
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(111, 88)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "judge"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(156, 21)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 3
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.DmsTextBox6.Vmc = 5
        '
        'cbType
        '
        Me.cbType.Location = New System.Drawing.Point(131, 76)
        Me.cbType.Name = "cbType"
        Me.cbType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbType.Properties.Items.AddRange(New Object() {"New + Used Vehicle", "New & Used Vehicle (Separate)", "New Vehicle", "Used Vehicle"})
        Me.cbType.Size = New System.Drawing.Size(126, 20)
        Me.cbType.TabIndex = 8
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(16, 88)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "File Name"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(17, 110)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "React Frequency"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(17, 78)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "React Type"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox6)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox5)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox4)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox3)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Location = New System.Drawing.Point(9, 9)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(576, 125)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Ftp Settings"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 3
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(111, 60)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "judge"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(156, 21)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 2
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.DmsTextBox5.Vmc = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(16, 61)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "Ftp Folder"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 3
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(398, 59)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "judge"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(156, 21)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 5
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.DmsTextBox4.Vmc = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(303, 60)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Password"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(398, 32)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "judge"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(156, 21)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 4
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.DmsTextBox3.Vmc = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(303, 33)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Username"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(111, 31)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "judge"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(156, 21)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 1
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.DmsTextBox2.Vmc = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(16, 32)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Server Name"
        '
        'btnSaveClose
        '
        Me.btnSaveClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveClose.DefaultButton = False
        Me.btnSaveClose.DmsDataControl = Nothing
        Me.btnSaveClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveClose.Location = New System.Drawing.Point(490, 603)
        Me.btnSaveClose.Name = "btnSaveClose"
        Me.btnSaveClose.Size = New System.Drawing.Size(94, 29)
        Me.btnSaveClose.TabIndex = 4
        Me.btnSaveClose.Text = "Save and Close"
        Me.btnSaveClose.UseVisualStyleBackColor = False
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 5
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = Nothing
        Me.DmsCheckBox5.Location = New System.Drawing.Point(14, 43)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Exclude Trade Sales"
        Me.DmsCheckBox5.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.RecordName = "judge"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(132, 20)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 7
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 0
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 6
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(14, 14)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Enabled"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "judge"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(132, 20)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 6
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 1
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 4
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(428, 78)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "judge"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(126, 21)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 10
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.DmsTextBox1.Vmc = 1
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(314, 81)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(93, 13)
        Me.LabelControl8.TabIndex = 12
        Me.LabelControl8.Text = "Day After Selection"
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 6
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = ""
        Me.DmsCheckBox3.Location = New System.Drawing.Point(14, 14)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Enabled"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "judge"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(132, 20)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 11
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 2
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 6
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = Nothing
        Me.DmsCheckBox4.Location = New System.Drawing.Point(14, 14)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Enabled"
        Me.DmsCheckBox4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.RecordName = "judge"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(132, 20)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 12
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 3
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(314, 21)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl9.TabIndex = 13
        Me.LabelControl9.Text = "Selection Date"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(9, 335)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(576, 173)
        Me.XtraTabControl1.TabIndex = 8
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.DmsBranchList1)
        Me.XtraTabPage1.Controls.Add(Me.rdgSelection)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox1)
        Me.XtraTabPage1.Controls.Add(Me.cbType)
        Me.XtraTabPage1.Controls.Add(Me.DmsCheckBox5)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.DmsTextBox1)
        Me.XtraTabPage1.Controls.Add(Me.cbFrequency)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(574, 148)
        Me.XtraTabPage1.Text = "ReAct"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(314, 110)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl10.TabIndex = 16
        Me.LabelControl10.Text = "Active Branches"
        '
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = 7
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New System.Drawing.Point(428, 105)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "judge"
        Me.DmsBranchList1.Size = New System.Drawing.Size(127, 25)
        Me.DmsBranchList1.SungleBranch = False
        Me.DmsBranchList1.TabIndex = 15
        '
        'rdgSelection
        '
        Me.rdgSelection.Location = New System.Drawing.Point(428, 15)
        Me.rdgSelection.Name = "rdgSelection"
        Me.rdgSelection.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Invoice Date"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Delivery Date")})
        Me.rdgSelection.Size = New System.Drawing.Size(126, 55)
        Me.rdgSelection.TabIndex = 14
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.DmsTextBox7)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage2.Controls.Add(Me.DmsBranchList2)
        Me.XtraTabPage2.Controls.Add(Me.DmsCheckBox3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(574, 148)
        Me.XtraTabPage2.Text = "ProAct"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 4
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(130, 45)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "judge"
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(126, 21)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 19
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.DmsTextBox7.Vmc = 3
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(16, 48)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(93, 13)
        Me.LabelControl13.TabIndex = 20
        Me.LabelControl13.Text = "Day After Selection"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(16, 81)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl11.TabIndex = 18
        Me.LabelControl11.Text = "Active Branches"
        '
        'DmsBranchList2
        '
        Me.DmsBranchList2.Amc = 8
        Me.DmsBranchList2.DmsDataControl = Nothing
        Me.DmsBranchList2.Location = New System.Drawing.Point(129, 76)
        Me.DmsBranchList2.Name = "DmsBranchList2"
        Me.DmsBranchList2.RecordName = "judge"
        Me.DmsBranchList2.Size = New System.Drawing.Size(127, 25)
        Me.DmsBranchList2.SungleBranch = False
        Me.DmsBranchList2.TabIndex = 17
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.DmsTextBox8)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage3.Controls.Add(Me.DmsBranchList3)
        Me.XtraTabPage3.Controls.Add(Me.DmsCheckBox4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(574, 148)
        Me.XtraTabPage3.Text = "Workshop Survey"
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 4
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(130, 45)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "judge"
        Me.DmsTextBox8.SelectionStart = CType(0, Object)
        Me.DmsTextBox8.Size = New System.Drawing.Size(126, 21)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 19
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.DmsTextBox8.Vmc = 4
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(16, 48)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(93, 13)
        Me.LabelControl14.TabIndex = 20
        Me.LabelControl14.Text = "Day After Selection"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(16, 81)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl12.TabIndex = 18
        Me.LabelControl12.Text = "Active Branches"
        '
        'DmsBranchList3
        '
        Me.DmsBranchList3.Amc = 9
        Me.DmsBranchList3.DmsDataControl = Nothing
        Me.DmsBranchList3.Location = New System.Drawing.Point(129, 76)
        Me.DmsBranchList3.Name = "DmsBranchList3"
        Me.DmsBranchList3.RecordName = "judge"
        Me.DmsBranchList3.Size = New System.Drawing.Size(127, 25)
        Me.DmsBranchList3.SungleBranch = False
        Me.DmsBranchList3.TabIndex = 17
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox9)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.BtnAdd)
        Me.GroupControl1.Controls.Add(Me.BtnDeleteEmail)
        Me.GroupControl1.Controls.Add(Me.RptEmailToForward)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox12)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Location = New System.Drawing.Point(9, 143)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(576, 169)
        Me.GroupControl1.TabIndex = 9
        Me.GroupControl1.Text = "List of email to forward reports to"
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 2
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(398, 59)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "tmp"
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(156, 21)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 62
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.DmsTextBox9.Vmc = 0
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(303, 60)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl15.TabIndex = 63
        Me.LabelControl15.Text = "Name"
        '
        'BtnAdd
        '
        Me.BtnAdd.DefaultButton = False
        Me.BtnAdd.DmsDataControl = Nothing
        Me.BtnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAdd.Location = New System.Drawing.Point(483, 101)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(72, 22)
        Me.BtnAdd.TabIndex = 61
        Me.BtnAdd.Text = "Add"
        Me.BtnAdd.UseVisualStyleBackColor = False
        '
        'BtnDeleteEmail
        '
        Me.BtnDeleteEmail.DefaultButton = False
        Me.BtnDeleteEmail.DmsDataControl = Nothing
        Me.BtnDeleteEmail.Enabled = False
        Me.BtnDeleteEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDeleteEmail.Location = New System.Drawing.Point(399, 101)
        Me.BtnDeleteEmail.Name = "BtnDeleteEmail"
        Me.BtnDeleteEmail.Size = New System.Drawing.Size(74, 22)
        Me.BtnDeleteEmail.TabIndex = 60
        Me.BtnDeleteEmail.Text = "Delete"
        Me.BtnDeleteEmail.UseVisualStyleBackColor = False
        '
        'RptEmailToForward
        '
        Me.RptEmailToForward.AllowColumnMove = True
        Me.RptEmailToForward.AllowSort = True
        Me.RptEmailToForward.AllowUpdate = False
        Me.RptEmailToForward.AllowUpdateOnBlur = False
        Me.RptEmailToForward.AlternatingRows = False
        Me.RptEmailToForward.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RptEmailToForward.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptEmailToForward.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptEmailToForward.Appearance.Options.UseBorderColor = True
        Me.RptEmailToForward.Appearance.Options.UseFont = True
        Me.RptEmailToForward.AutoFilter = True
        Me.RptEmailToForward.CaptionHeight = 0
        Me.RptEmailToForward.CollapseColor = System.Drawing.Color.Empty
        Me.RptEmailToForward.ComboBoxSource = Nothing
        Me.RptEmailToForward.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptEmailToForward.DataMember = ""
        Me.RptEmailToForward.DataSource = Nothing
        Me.RptEmailToForward.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.RptEmailToForward.DmsDataControl = DmsData1
        Me.RptEmailToForward.ExpandColor = System.Drawing.Color.Empty
        Me.RptEmailToForward.ExportInProgress = False
        Me.RptEmailToForward.FetchRowStyles = False
        Me.RptEmailToForward.FilterBar = False
        Me.RptEmailToForward.GroupBar = False
        Me.RptEmailToForward.GroupByCaption = Nothing
        Me.RptEmailToForward.GroupSummary = DorleVo.DmsReport.GroupFooterMode.MIN_MAX
        Me.RptEmailToForward.Heading = Nothing
        Me.RptEmailToForward.Location = New System.Drawing.Point(11, 32)
        Me.RptEmailToForward.LookupDataSource = Nothing
        Me.RptEmailToForward.MainViewStyle = DorleVo.DmsReport.ViewStyles.Basic
        Me.RptEmailToForward.MarqueeStyle = Nothing
        Me.RptEmailToForward.MultiSelect = False
        Me.RptEmailToForward.Name = "RptEmailToForward"
        Me.RptEmailToForward.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptEmailToForward.ScrollTrack = False
        Me.RptEmailToForward.ShowSelectedCell = True
        Me.RptEmailToForward.Size = New System.Drawing.Size(256, 125)
        Me.RptEmailToForward.SourceDataView = Nothing
        Me.RptEmailToForward.TabIndex = 59
        Me.RptEmailToForward.ToolTipController = Nothing
        Me.RptEmailToForward.WrapCellPointer = False
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 1
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(398, 32)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "tmp"
        Me.DmsTextBox12.SelectionStart = CType(0, Object)
        Me.DmsTextBox12.Size = New System.Drawing.Size(156, 21)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 4
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.CHARACTER
        Me.DmsTextBox12.Vmc = 0
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(303, 33)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl18.TabIndex = 6
        Me.LabelControl18.Text = "Email"
        '
        'setting21
        '
        Me.setting21.AutoSize = True
        Me.setting21.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.setting21.Location = New System.Drawing.Point(10, 36)
        Me.setting21.Name = "setting21"
        Me.setting21.Size = New System.Drawing.Size(130, 17)
        Me.setting21.TabIndex = 17
        Me.setting21.Text = "Ignore GDPR Settings"
        Me.setting21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.setting21.UseVisualStyleBackColor = True
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.setting21)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 524)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(576, 67)
        Me.GroupControl3.TabIndex = 10
        Me.GroupControl3.Text = "Other Settings"
        '
        'JudgeServiceSettings
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 644)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.btnSaveClose)
        Me.Controls.Add(Me.GroupControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("JudgeServiceSettings.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "JudgeServiceSettings"
        Me.Text = "Judge Service Settings"
        Me.Controls.SetChildIndex(Me.GroupControl2, 0)
        Me.Controls.SetChildIndex(Me.btnSaveClose, 0)
        Me.Controls.SetChildIndex(Me.XtraTabControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl3, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.cbFrequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.rdgSelection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSaveClose As DorleVo.DmsButton
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents cbType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbFrequency As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DorleVo.NavTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rdgSelection As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents DmsBranchList1 As DorleVo.DmsBranchList
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsBranchList2 As DorleVo.DmsBranchList
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsBranchList3 As DorleVo.DmsBranchList
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnAdd As DorleVo.DmsButton
    Friend WithEvents BtnDeleteEmail As DorleVo.DmsButton
    Friend WithEvents RptEmailToForward As DorleVo.DmsReport
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents setting21 As CheckBox
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
End Class
