<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewMimetoEmailEdit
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

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents txtName As DorleVo.DmsTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents chkHeadBold As System.Windows.Forms.CheckBox
    Friend WithEvents chkHeadUl As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents txtLogoFile As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents lkuLogoAlign As DorleVo.DmsLookup
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents lkuHeadFontSize As DorleVo.DmsLookup
    Friend WithEvents lkuHeadFontName As DorleVo.DmsLookup
    Friend WithEvents lkuHeaderFontColour As DorleVo.DmsLookup
    Friend WithEvents btnHeaderPreview As DorleVo.DmsButton
    Friend WithEvents pnlPreview As System.Windows.Forms.Panel
    Friend WithEvents txtHeaderText As DorleVo.DmsTextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBodyText As DorleVo.DmsTextBox
    Friend WithEvents lkuFooterFontName As DorleVo.DmsLookup
    Friend WithEvents lkuFooterFontColour As DorleVo.DmsLookup
    Friend WithEvents lkuFooterFontSize As DorleVo.DmsLookup
    Friend WithEvents lkuBodyFontName As DorleVo.DmsLookup
    Friend WithEvents lkuBodyFontColour As DorleVo.DmsLookup
    Friend WithEvents lkuBodyFontSize As DorleVo.DmsLookup
    Friend WithEvents chkBodyFontBold As System.Windows.Forms.CheckBox
    Friend WithEvents chkFooterFontBold As System.Windows.Forms.CheckBox
    Friend WithEvents txtFooterText As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents cmmInsert As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTitle As System.Windows.Forms.MenuItem
    Friend WithEvents mnuForname As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSurname As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMake As System.Windows.Forms.MenuItem
    Friend WithEvents mnuModel As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRegNum As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRegDate As System.Windows.Forms.MenuItem
    Friend WithEvents mnuComp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBranch As System.Windows.Forms.MenuItem
    Friend WithEvents mnuStaffName As System.Windows.Forms.MenuItem
    Friend WithEvents mnuStaffEmail As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUrl As System.Windows.Forms.MenuItem
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents DmsButton4 As DorleVo.DmsButton
    Friend WithEvents DmsButton5 As DorleVo.DmsButton
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents txtBookLinkText As DorleVo.DmsTextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewMimetoEmailEdit))
        Me.Label1 = New DorleVo.DmsLabel
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtName = New DorleVo.DmsTextBox
        Me.Label2 = New DorleVo.DmsLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DmsButton3 = New DorleVo.DmsButton
        Me.lkuHeaderFontColour = New DorleVo.DmsLookup
        Me.Label9 = New DorleVo.DmsLabel
        Me.lkuHeadFontSize = New DorleVo.DmsLookup
        Me.Label8 = New DorleVo.DmsLabel
        Me.lkuHeadFontName = New DorleVo.DmsLookup
        Me.Label7 = New DorleVo.DmsLabel
        Me.lkuLogoAlign = New DorleVo.DmsLookup
        Me.Label6 = New DorleVo.DmsLabel
        Me.txtLogoFile = New DorleVo.DmsTextBox
        Me.Label5 = New DorleVo.DmsLabel
        Me.chkHeadUl = New System.Windows.Forms.CheckBox
        Me.chkHeadBold = New System.Windows.Forms.CheckBox
        Me.Label4 = New DorleVo.DmsLabel
        Me.txtHeaderText = New DorleVo.DmsTextBox
        Me.cmmInsert = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuTitle = New System.Windows.Forms.MenuItem
        Me.mnuForname = New System.Windows.Forms.MenuItem
        Me.mnuSurname = New System.Windows.Forms.MenuItem
        Me.mnuMake = New System.Windows.Forms.MenuItem
        Me.mnuModel = New System.Windows.Forms.MenuItem
        Me.mnuRegNum = New System.Windows.Forms.MenuItem
        Me.mnuRegDate = New System.Windows.Forms.MenuItem
        Me.mnuComp = New System.Windows.Forms.MenuItem
        Me.mnuBranch = New System.Windows.Forms.MenuItem
        Me.mnuStaffName = New System.Windows.Forms.MenuItem
        Me.mnuStaffEmail = New System.Windows.Forms.MenuItem
        Me.mnuUrl = New System.Windows.Forms.MenuItem
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.Label3 = New DorleVo.DmsLabel
        Me.btnHeaderPreview = New DorleVo.DmsButton
        Me.pnlPreview = New System.Windows.Forms.Panel
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.DmsButton4 = New DorleVo.DmsButton
        Me.Label12 = New DorleVo.DmsLabel
        Me.Label11 = New DorleVo.DmsLabel
        Me.Label10 = New DorleVo.DmsLabel
        Me.chkBodyFontBold = New System.Windows.Forms.CheckBox
        Me.lkuBodyFontSize = New DorleVo.DmsLookup
        Me.lkuBodyFontColour = New DorleVo.DmsLookup
        Me.lkuBodyFontName = New DorleVo.DmsLookup
        Me.txtBodyText = New DorleVo.DmsTextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.DmsButton5 = New DorleVo.DmsButton
        Me.Label15 = New DorleVo.DmsLabel
        Me.Label14 = New DorleVo.DmsLabel
        Me.Label13 = New DorleVo.DmsLabel
        Me.txtFooterText = New DorleVo.DmsTextBox
        Me.chkFooterFontBold = New System.Windows.Forms.CheckBox
        Me.lkuFooterFontSize = New DorleVo.DmsLookup
        Me.lkuFooterFontColour = New DorleVo.DmsLookup
        Me.lkuFooterFontName = New DorleVo.DmsLookup
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.DmsButton2 = New DorleVo.DmsButton
        Me.Label16 = New DorleVo.DmsLabel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtBookLinkText = New DorleVo.DmsTextBox
        Me.Label17 = New DorleVo.DmsLabel
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlPreview.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 676)
        Me.StatusBar1.Size = New System.Drawing.Size(1008, 24)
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Group ID"
        Me.Label1.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(72, 24)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "email"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.DmsTextBox1.Vmc = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 64)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Server Settings"
        '
        'txtName
        '
        Me.txtName.Amc = 2
        Me.txtName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Appearance.Options.UseFont = True
        Me.txtName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtName.DmsDataControl = Nothing
        Me.txtName.IsModified = False
        Me.txtName.IsSage = False
        Me.txtName.Location = New System.Drawing.Point(216, 24)
        Me.txtName.MultiLine = False
        Me.txtName.MultiLineSeperator = "ü"
        Me.txtName.Name = "txtName"
        Me.txtName.Password = False
        Me.txtName.RecordName = "email"
        Me.txtName.SelectionStart = 0
        Me.txtName.Size = New System.Drawing.Size(144, 24)
        Me.txtName.Svmc = 0
        Me.txtName.TabIndex = 4
        Me.txtName.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.txtName.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(176, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Name"
        Me.Label2.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DmsButton3)
        Me.GroupBox2.Controls.Add(Me.lkuHeaderFontColour)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.lkuHeadFontSize)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.lkuHeadFontName)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lkuLogoAlign)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtLogoFile)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.chkHeadUl)
        Me.GroupBox2.Controls.Add(Me.chkHeadBold)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtHeaderText)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(464, 232)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Headings"
        '
        'DmsButton3
        '
        Me.DmsButton3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.DmsButton3.Appearance.Options.UseFont = True
        Me.DmsButton3.Appearance.Options.UseForeColor = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(368, 184)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(80, 24)
        Me.DmsButton3.TabIndex = 16
        Me.DmsButton3.Text = "Add Field"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'lkuHeaderFontColour
        '
        Me.lkuHeaderFontColour.AllowCreate = False
        Me.lkuHeaderFontColour.Amc = 3
        Me.lkuHeaderFontColour.DefaultValue = Nothing
        Me.lkuHeaderFontColour.Description = New String() {"Aqua", "Black", "Blue", "Fuchsia", "Grey", "Green", "Lime", "Maroon", "Navy", "Olive", "Orange", "Purple", "Red", "Silver", "Teal", "White", "Yellow"}
        Me.lkuHeaderFontColour.DmsDataControl = Nothing
        Me.lkuHeaderFontColour.DmsRecordName = "template"
        Me.lkuHeaderFontColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkuHeaderFontColour.IsCompany = False
        Me.lkuHeaderFontColour.Location = New System.Drawing.Point(72, 192)
        Me.lkuHeaderFontColour.LookupAmc = "1"
        Me.lkuHeaderFontColour.LookupFileName = ""
        Me.lkuHeaderFontColour.LookupItemName = ""
        Me.lkuHeaderFontColour.Name = "lkuHeaderFontColour"
        Me.lkuHeaderFontColour.Size = New System.Drawing.Size(88, 24)
        Me.lkuHeaderFontColour.Svmc = 0
        Me.lkuHeaderFontColour.TabIndex = 15
        Me.lkuHeaderFontColour.Value = New String() {"aqua", "black", "blue", "fuchsia", "gray", "green", "lime", "maroon", "navy", "olive", "orange", "purple", "red", "silver", "teal", "white", "yellow"}
        Me.lkuHeaderFontColour.Vmc = 3
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(8, 192)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Font Colour"
        Me.Label9.TextAlign = Nothing
        '
        'lkuHeadFontSize
        '
        Me.lkuHeadFontSize.AllowCreate = False
        Me.lkuHeadFontSize.Amc = 3
        Me.lkuHeadFontSize.DefaultValue = Nothing
        Me.lkuHeadFontSize.Description = New String() {"xx Small", "x Small", "Small", "Medium", "Large", "x Large", "xx Large"}
        Me.lkuHeadFontSize.DmsDataControl = Nothing
        Me.lkuHeadFontSize.DmsRecordName = "template"
        Me.lkuHeadFontSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkuHeadFontSize.IsCompany = False
        Me.lkuHeadFontSize.Location = New System.Drawing.Point(224, 160)
        Me.lkuHeadFontSize.LookupAmc = "1"
        Me.lkuHeadFontSize.LookupFileName = ""
        Me.lkuHeadFontSize.LookupItemName = ""
        Me.lkuHeadFontSize.Name = "lkuHeadFontSize"
        Me.lkuHeadFontSize.Size = New System.Drawing.Size(80, 24)
        Me.lkuHeadFontSize.Svmc = 0
        Me.lkuHeadFontSize.TabIndex = 13
        Me.lkuHeadFontSize.Value = New String() {"xx-small", "x-small", "small", "medium", "large", "x-large", "xx-large"}
        Me.lkuHeadFontSize.Vmc = 2
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(168, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Font Size"
        Me.Label8.TextAlign = Nothing
        '
        'lkuHeadFontName
        '
        Me.lkuHeadFontName.AllowCreate = False
        Me.lkuHeadFontName.Amc = 3
        Me.lkuHeadFontName.DefaultValue = Nothing
        Me.lkuHeadFontName.Description = New String() {"Arial", "Tahoma", "Verdana", "Helvetica", "Courier"}
        Me.lkuHeadFontName.DmsDataControl = Nothing
        Me.lkuHeadFontName.DmsRecordName = "template"
        Me.lkuHeadFontName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkuHeadFontName.IsCompany = False
        Me.lkuHeadFontName.Location = New System.Drawing.Point(72, 160)
        Me.lkuHeadFontName.LookupAmc = "1"
        Me.lkuHeadFontName.LookupFileName = ""
        Me.lkuHeadFontName.LookupItemName = ""
        Me.lkuHeadFontName.Name = "lkuHeadFontName"
        Me.lkuHeadFontName.Size = New System.Drawing.Size(88, 24)
        Me.lkuHeadFontName.Svmc = 0
        Me.lkuHeadFontName.TabIndex = 11
        Me.lkuHeadFontName.Value = New String() {"arial", "tahoma", "verdana", "helvetica", "courier"}
        Me.lkuHeadFontName.Vmc = 1
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Font Name"
        Me.Label7.TextAlign = Nothing
        '
        'lkuLogoAlign
        '
        Me.lkuLogoAlign.AllowCreate = False
        Me.lkuLogoAlign.Amc = 8
        Me.lkuLogoAlign.DefaultValue = Nothing
        Me.lkuLogoAlign.Description = New String() {"Left", "Right", "Centre"}
        Me.lkuLogoAlign.DmsDataControl = Nothing
        Me.lkuLogoAlign.DmsRecordName = "template"
        Me.lkuLogoAlign.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkuLogoAlign.IsCompany = False
        Me.lkuLogoAlign.Location = New System.Drawing.Point(256, 64)
        Me.lkuLogoAlign.LookupAmc = "0"
        Me.lkuLogoAlign.LookupFileName = "PROFILE.TABLES"
        Me.lkuLogoAlign.LookupItemName = Nothing
        Me.lkuLogoAlign.Name = "lkuLogoAlign"
        Me.lkuLogoAlign.Size = New System.Drawing.Size(104, 24)
        Me.lkuLogoAlign.Svmc = 0
        Me.lkuLogoAlign.TabIndex = 9
        Me.lkuLogoAlign.Value = New String() {"left", "right", "center"}
        Me.lkuLogoAlign.Vmc = 2
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(192, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Logo Align"
        Me.Label6.TextAlign = Nothing
        '
        'txtLogoFile
        '
        Me.txtLogoFile.Amc = 8
        Me.txtLogoFile.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLogoFile.Appearance.Options.UseFont = True
        Me.txtLogoFile.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtLogoFile.DmsDataControl = Nothing
        Me.txtLogoFile.IsModified = False
        Me.txtLogoFile.IsSage = False
        Me.txtLogoFile.Location = New System.Drawing.Point(72, 64)
        Me.txtLogoFile.MultiLine = False
        Me.txtLogoFile.MultiLineSeperator = "ü"
        Me.txtLogoFile.Name = "txtLogoFile"
        Me.txtLogoFile.Password = False
        Me.txtLogoFile.RecordName = "template"
        Me.txtLogoFile.SelectionStart = 0
        Me.txtLogoFile.Size = New System.Drawing.Size(104, 24)
        Me.txtLogoFile.Svmc = 0
        Me.txtLogoFile.TabIndex = 7
        Me.txtLogoFile.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.txtLogoFile.Vmc = 1
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Logo File"
        Me.Label5.TextAlign = Nothing
        '
        'chkHeadUl
        '
        Me.chkHeadUl.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkHeadUl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkHeadUl.Location = New System.Drawing.Point(376, 128)
        Me.chkHeadUl.Name = "chkHeadUl"
        Me.chkHeadUl.Size = New System.Drawing.Size(80, 16)
        Me.chkHeadUl.TabIndex = 5
        Me.chkHeadUl.Text = "Underlined"
        '
        'chkHeadBold
        '
        Me.chkHeadBold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkHeadBold.Location = New System.Drawing.Point(376, 104)
        Me.chkHeadBold.Name = "chkHeadBold"
        Me.chkHeadBold.Size = New System.Drawing.Size(72, 16)
        Me.chkHeadBold.TabIndex = 4
        Me.chkHeadBold.Text = "Bold"
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(24, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Header"
        Me.Label4.TextAlign = Nothing
        '
        'txtHeaderText
        '
        Me.txtHeaderText.Amc = 2
        Me.txtHeaderText.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeaderText.Appearance.Options.UseFont = True
        Me.txtHeaderText.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtHeaderText.ContextMenu = Me.cmmInsert
        Me.txtHeaderText.DmsDataControl = Nothing
        Me.txtHeaderText.IsModified = False
        Me.txtHeaderText.IsSage = False
        Me.txtHeaderText.Location = New System.Drawing.Point(72, 96)
        Me.txtHeaderText.MultiLine = True
        Me.txtHeaderText.MultiLineSeperator = "ý"
        Me.txtHeaderText.Name = "txtHeaderText"
        Me.txtHeaderText.Password = False
        Me.txtHeaderText.RecordName = "template"
        Me.txtHeaderText.SelectionStart = 0
        Me.txtHeaderText.Size = New System.Drawing.Size(288, 56)
        Me.txtHeaderText.Svmc = 0
        Me.txtHeaderText.TabIndex = 2
        Me.txtHeaderText.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.txtHeaderText.Vmc = 0
        '
        'cmmInsert
        '
        Me.cmmInsert.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTitle, Me.mnuForname, Me.mnuSurname, Me.mnuMake, Me.mnuModel, Me.mnuRegNum, Me.mnuRegDate, Me.mnuComp, Me.mnuBranch, Me.mnuStaffName, Me.mnuStaffEmail, Me.mnuUrl, Me.MenuItem2})
        Me.MenuItem1.Text = "Append"
        '
        'mnuTitle
        '
        Me.mnuTitle.Index = 0
        Me.mnuTitle.Text = "Customer Title"
        '
        'mnuForname
        '
        Me.mnuForname.Index = 1
        Me.mnuForname.Text = "Forename"
        '
        'mnuSurname
        '
        Me.mnuSurname.Index = 2
        Me.mnuSurname.Text = "Surname"
        '
        'mnuMake
        '
        Me.mnuMake.Index = 3
        Me.mnuMake.Text = "Vehicle Make"
        '
        'mnuModel
        '
        Me.mnuModel.Index = 4
        Me.mnuModel.Text = "Model"
        '
        'mnuRegNum
        '
        Me.mnuRegNum.Index = 5
        Me.mnuRegNum.Text = "Reg Number"
        '
        'mnuRegDate
        '
        Me.mnuRegDate.Index = 6
        Me.mnuRegDate.Text = "Reg Date"
        '
        'mnuComp
        '
        Me.mnuComp.Index = 7
        Me.mnuComp.Text = "Company Name"
        '
        'mnuBranch
        '
        Me.mnuBranch.Index = 8
        Me.mnuBranch.Text = "Branch Name"
        '
        'mnuStaffName
        '
        Me.mnuStaffName.Index = 9
        Me.mnuStaffName.Text = "Staff Name"
        '
        'mnuStaffEmail
        '
        Me.mnuStaffEmail.Index = 10
        Me.mnuStaffEmail.Text = "Staff Email"
        '
        'mnuUrl
        '
        Me.mnuUrl.Index = 11
        Me.mnuUrl.Text = "Booking Link"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(72, 32)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "template"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(288, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 1
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.DmsTextBox2.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(24, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Subject"
        Me.Label3.TextAlign = Nothing
        '
        'btnHeaderPreview
        '
        Me.btnHeaderPreview.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHeaderPreview.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnHeaderPreview.Appearance.Options.UseFont = True
        Me.btnHeaderPreview.Appearance.Options.UseForeColor = True
        Me.btnHeaderPreview.DefaultButton = False
        Me.btnHeaderPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHeaderPreview.Location = New System.Drawing.Point(744, 640)
        Me.btnHeaderPreview.Name = "btnHeaderPreview"
        Me.btnHeaderPreview.Size = New System.Drawing.Size(80, 24)
        Me.btnHeaderPreview.TabIndex = 16
        Me.btnHeaderPreview.Text = "Preview"
        Me.btnHeaderPreview.UseVisualStyleBackColor = False
        '
        'pnlPreview
        '
        Me.pnlPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPreview.Controls.Add(Me.WebBrowser1)
        Me.pnlPreview.Location = New System.Drawing.Point(488, 104)
        Me.pnlPreview.Name = "pnlPreview"
        Me.pnlPreview.Size = New System.Drawing.Size(512, 528)
        Me.pnlPreview.TabIndex = 5
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(510, 526)
        Me.WebBrowser1.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DmsButton4)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.chkBodyFontBold)
        Me.GroupBox3.Controls.Add(Me.lkuBodyFontSize)
        Me.GroupBox3.Controls.Add(Me.lkuBodyFontColour)
        Me.GroupBox3.Controls.Add(Me.lkuBodyFontName)
        Me.GroupBox3.Controls.Add(Me.txtBodyText)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 336)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(464, 152)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Body"
        '
        'DmsButton4
        '
        Me.DmsButton4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton4.Appearance.ForeColor = System.Drawing.Color.White
        Me.DmsButton4.Appearance.Options.UseFont = True
        Me.DmsButton4.Appearance.Options.UseForeColor = True
        Me.DmsButton4.DefaultButton = False
        Me.DmsButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton4.Location = New System.Drawing.Point(368, 120)
        Me.DmsButton4.Name = "DmsButton4"
        Me.DmsButton4.Size = New System.Drawing.Size(80, 24)
        Me.DmsButton4.TabIndex = 22
        Me.DmsButton4.Text = "Add Field"
        Me.DmsButton4.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(304, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Font Size"
        Me.Label12.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(304, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Font Colour"
        Me.Label11.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(304, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Font Name"
        Me.Label10.TextAlign = Nothing
        '
        'chkBodyFontBold
        '
        Me.chkBodyFontBold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkBodyFontBold.Location = New System.Drawing.Point(368, 96)
        Me.chkBodyFontBold.Name = "chkBodyFontBold"
        Me.chkBodyFontBold.Size = New System.Drawing.Size(72, 16)
        Me.chkBodyFontBold.TabIndex = 18
        Me.chkBodyFontBold.Text = "Bold"
        '
        'lkuBodyFontSize
        '
        Me.lkuBodyFontSize.AllowCreate = False
        Me.lkuBodyFontSize.Amc = 5
        Me.lkuBodyFontSize.DefaultValue = Nothing
        Me.lkuBodyFontSize.Description = New String() {"xx Small", "x Small", "Small", "Medium", "Large", "x Large", "xx Large"}
        Me.lkuBodyFontSize.DmsDataControl = Nothing
        Me.lkuBodyFontSize.DmsRecordName = "template"
        Me.lkuBodyFontSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkuBodyFontSize.IsCompany = False
        Me.lkuBodyFontSize.Location = New System.Drawing.Point(368, 72)
        Me.lkuBodyFontSize.LookupAmc = "1"
        Me.lkuBodyFontSize.LookupFileName = ""
        Me.lkuBodyFontSize.LookupItemName = ""
        Me.lkuBodyFontSize.Name = "lkuBodyFontSize"
        Me.lkuBodyFontSize.Size = New System.Drawing.Size(88, 24)
        Me.lkuBodyFontSize.Svmc = 0
        Me.lkuBodyFontSize.TabIndex = 17
        Me.lkuBodyFontSize.Value = New String() {"xx-small", "x-small", "small", "medium", "large", "x-large", "xx-large"}
        Me.lkuBodyFontSize.Vmc = 2
        '
        'lkuBodyFontColour
        '
        Me.lkuBodyFontColour.AllowCreate = False
        Me.lkuBodyFontColour.Amc = 5
        Me.lkuBodyFontColour.DefaultValue = Nothing
        Me.lkuBodyFontColour.Description = New String() {"Aqua", "Black", "Blue", "Fuchsia", "Grey", "Green", "Lime", "Maroon", "Navy", "Olive", "Orange", "Purple", "Red", "Silver", "Teal", "White", "Yellow"}
        Me.lkuBodyFontColour.DmsDataControl = Nothing
        Me.lkuBodyFontColour.DmsRecordName = "template"
        Me.lkuBodyFontColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkuBodyFontColour.IsCompany = False
        Me.lkuBodyFontColour.Location = New System.Drawing.Point(368, 48)
        Me.lkuBodyFontColour.LookupAmc = "1"
        Me.lkuBodyFontColour.LookupFileName = ""
        Me.lkuBodyFontColour.LookupItemName = ""
        Me.lkuBodyFontColour.Name = "lkuBodyFontColour"
        Me.lkuBodyFontColour.Size = New System.Drawing.Size(88, 24)
        Me.lkuBodyFontColour.Svmc = 0
        Me.lkuBodyFontColour.TabIndex = 16
        Me.lkuBodyFontColour.Value = New String() {"aqua", "black", "blue", "fuchsia", "gray", "green", "lime", "maroon", "navy", "olive", "orange", "purple", "red", "silver", "teal", "white", "yellow"}
        Me.lkuBodyFontColour.Vmc = 3
        '
        'lkuBodyFontName
        '
        Me.lkuBodyFontName.AllowCreate = False
        Me.lkuBodyFontName.Amc = 5
        Me.lkuBodyFontName.DefaultValue = Nothing
        Me.lkuBodyFontName.Description = New String() {"Arial", "Tahoma", "Verdana", "Helvetica", "Courier"}
        Me.lkuBodyFontName.DmsDataControl = Nothing
        Me.lkuBodyFontName.DmsRecordName = "template"
        Me.lkuBodyFontName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkuBodyFontName.IsCompany = False
        Me.lkuBodyFontName.Location = New System.Drawing.Point(368, 24)
        Me.lkuBodyFontName.LookupAmc = "1"
        Me.lkuBodyFontName.LookupFileName = ""
        Me.lkuBodyFontName.LookupItemName = ""
        Me.lkuBodyFontName.Name = "lkuBodyFontName"
        Me.lkuBodyFontName.Size = New System.Drawing.Size(88, 24)
        Me.lkuBodyFontName.Svmc = 0
        Me.lkuBodyFontName.TabIndex = 12
        Me.lkuBodyFontName.Value = New String() {"arial", "tahoma", "verdana", "helvetica", "courier"}
        Me.lkuBodyFontName.Vmc = 1
        '
        'txtBodyText
        '
        Me.txtBodyText.Amc = 4
        Me.txtBodyText.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBodyText.Appearance.Options.UseFont = True
        Me.txtBodyText.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtBodyText.ContextMenu = Me.cmmInsert
        Me.txtBodyText.DmsDataControl = Nothing
        Me.txtBodyText.IsModified = False
        Me.txtBodyText.IsSage = False
        Me.txtBodyText.Location = New System.Drawing.Point(16, 24)
        Me.txtBodyText.MultiLine = True
        Me.txtBodyText.MultiLineSeperator = "ý"
        Me.txtBodyText.Name = "txtBodyText"
        Me.txtBodyText.Password = False
        Me.txtBodyText.RecordName = "template"
        Me.txtBodyText.SelectionStart = 0
        Me.txtBodyText.Size = New System.Drawing.Size(288, 112)
        Me.txtBodyText.Svmc = 0
        Me.txtBodyText.TabIndex = 3
        Me.txtBodyText.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.txtBodyText.Vmc = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DmsButton5)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.txtFooterText)
        Me.GroupBox4.Controls.Add(Me.chkFooterFontBold)
        Me.GroupBox4.Controls.Add(Me.lkuFooterFontSize)
        Me.GroupBox4.Controls.Add(Me.lkuFooterFontColour)
        Me.GroupBox4.Controls.Add(Me.lkuFooterFontName)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 496)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(464, 160)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Footer"
        '
        'DmsButton5
        '
        Me.DmsButton5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton5.Appearance.ForeColor = System.Drawing.Color.White
        Me.DmsButton5.Appearance.Options.UseFont = True
        Me.DmsButton5.Appearance.Options.UseForeColor = True
        Me.DmsButton5.DefaultButton = False
        Me.DmsButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton5.Location = New System.Drawing.Point(368, 128)
        Me.DmsButton5.Name = "DmsButton5"
        Me.DmsButton5.Size = New System.Drawing.Size(80, 24)
        Me.DmsButton5.TabIndex = 23
        Me.DmsButton5.Text = "Add Field"
        Me.DmsButton5.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(304, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(44, 13)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "Font Size"
        Me.Label15.TextAlign = Nothing
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(304, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 13)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Font Colour"
        Me.Label14.TextAlign = Nothing
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(304, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Font Name"
        Me.Label13.TextAlign = Nothing
        '
        'txtFooterText
        '
        Me.txtFooterText.Amc = 6
        Me.txtFooterText.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFooterText.Appearance.Options.UseFont = True
        Me.txtFooterText.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFooterText.ContextMenu = Me.cmmInsert
        Me.txtFooterText.DmsDataControl = Nothing
        Me.txtFooterText.IsModified = False
        Me.txtFooterText.IsSage = False
        Me.txtFooterText.Location = New System.Drawing.Point(16, 32)
        Me.txtFooterText.MultiLine = True
        Me.txtFooterText.MultiLineSeperator = "ý"
        Me.txtFooterText.Name = "txtFooterText"
        Me.txtFooterText.Password = False
        Me.txtFooterText.RecordName = "template"
        Me.txtFooterText.SelectionStart = 0
        Me.txtFooterText.Size = New System.Drawing.Size(288, 112)
        Me.txtFooterText.Svmc = 0
        Me.txtFooterText.TabIndex = 19
        Me.txtFooterText.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.txtFooterText.Vmc = 0
        '
        'chkFooterFontBold
        '
        Me.chkFooterFontBold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkFooterFontBold.Location = New System.Drawing.Point(368, 104)
        Me.chkFooterFontBold.Name = "chkFooterFontBold"
        Me.chkFooterFontBold.Size = New System.Drawing.Size(72, 16)
        Me.chkFooterFontBold.TabIndex = 18
        Me.chkFooterFontBold.Text = "Bold"
        '
        'lkuFooterFontSize
        '
        Me.lkuFooterFontSize.AllowCreate = False
        Me.lkuFooterFontSize.Amc = 7
        Me.lkuFooterFontSize.DefaultValue = Nothing
        Me.lkuFooterFontSize.Description = New String() {"xx Small", "x Small", "Small", "Medium", "Large", "x Large", "xx Large"}
        Me.lkuFooterFontSize.DmsDataControl = Nothing
        Me.lkuFooterFontSize.DmsRecordName = "template"
        Me.lkuFooterFontSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkuFooterFontSize.IsCompany = False
        Me.lkuFooterFontSize.Location = New System.Drawing.Point(368, 80)
        Me.lkuFooterFontSize.LookupAmc = "1"
        Me.lkuFooterFontSize.LookupFileName = ""
        Me.lkuFooterFontSize.LookupItemName = ""
        Me.lkuFooterFontSize.Name = "lkuFooterFontSize"
        Me.lkuFooterFontSize.Size = New System.Drawing.Size(88, 24)
        Me.lkuFooterFontSize.Svmc = 0
        Me.lkuFooterFontSize.TabIndex = 17
        Me.lkuFooterFontSize.Value = New String() {"xx-small", "x-small", "small", "medium", "large", "x-large", "xx-large"}
        Me.lkuFooterFontSize.Vmc = 2
        '
        'lkuFooterFontColour
        '
        Me.lkuFooterFontColour.AllowCreate = False
        Me.lkuFooterFontColour.Amc = 7
        Me.lkuFooterFontColour.DefaultValue = Nothing
        Me.lkuFooterFontColour.Description = New String() {"Aqua", "Black", "Blue", "Fuchsia", "Grey", "Green", "Lime", "Maroon", "Navy", "Olive", "Orange", "Purple", "Red", "Silver", "Teal", "White", "Yellow"}
        Me.lkuFooterFontColour.DmsDataControl = Nothing
        Me.lkuFooterFontColour.DmsRecordName = "template"
        Me.lkuFooterFontColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkuFooterFontColour.IsCompany = False
        Me.lkuFooterFontColour.Location = New System.Drawing.Point(368, 56)
        Me.lkuFooterFontColour.LookupAmc = "1"
        Me.lkuFooterFontColour.LookupFileName = ""
        Me.lkuFooterFontColour.LookupItemName = ""
        Me.lkuFooterFontColour.Name = "lkuFooterFontColour"
        Me.lkuFooterFontColour.Size = New System.Drawing.Size(88, 24)
        Me.lkuFooterFontColour.Svmc = 0
        Me.lkuFooterFontColour.TabIndex = 16
        Me.lkuFooterFontColour.Value = New String() {"aqua", "black", "blue", "fuchsia", "gray", "green", "lime", "maroon", "navy", "olive", "orange", "purple", "red", "silver", "teal", "white", "yellow"}
        Me.lkuFooterFontColour.Vmc = 3
        '
        'lkuFooterFontName
        '
        Me.lkuFooterFontName.AllowCreate = False
        Me.lkuFooterFontName.Amc = 7
        Me.lkuFooterFontName.DefaultValue = Nothing
        Me.lkuFooterFontName.Description = New String() {"Arial", "Tahoma", "Verdana", "Helvetica", "Courier"}
        Me.lkuFooterFontName.DmsDataControl = Nothing
        Me.lkuFooterFontName.DmsRecordName = "template"
        Me.lkuFooterFontName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkuFooterFontName.IsCompany = False
        Me.lkuFooterFontName.Location = New System.Drawing.Point(368, 32)
        Me.lkuFooterFontName.LookupAmc = "1"
        Me.lkuFooterFontName.LookupFileName = ""
        Me.lkuFooterFontName.LookupItemName = ""
        Me.lkuFooterFontName.Name = "lkuFooterFontName"
        Me.lkuFooterFontName.Size = New System.Drawing.Size(88, 24)
        Me.lkuFooterFontName.Svmc = 0
        Me.lkuFooterFontName.TabIndex = 12
        Me.lkuFooterFontName.Value = New String() {"arial", "tahoma", "verdana", "helvetica", "courier"}
        Me.lkuFooterFontName.Vmc = 1
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(832, 640)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(80, 24)
        Me.DmsButton1.TabIndex = 17
        Me.DmsButton1.Text = "Save"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(920, 640)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(80, 24)
        Me.DmsButton2.TabIndex = 18
        Me.DmsButton2.Text = "Cancel"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(488, 88)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 13)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Preview"
        Me.Label16.TextAlign = Nothing
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtBookLinkText)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Location = New System.Drawing.Point(488, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(512, 64)
        Me.GroupBox5.TabIndex = 20
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Booking Link "
        '
        'txtBookLinkText
        '
        Me.txtBookLinkText.Amc = 10
        Me.txtBookLinkText.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBookLinkText.Appearance.Options.UseFont = True
        Me.txtBookLinkText.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtBookLinkText.DmsDataControl = Nothing
        Me.txtBookLinkText.IsModified = False
        Me.txtBookLinkText.IsSage = False
        Me.txtBookLinkText.Location = New System.Drawing.Point(56, 32)
        Me.txtBookLinkText.MultiLine = False
        Me.txtBookLinkText.MultiLineSeperator = "ü"
        Me.txtBookLinkText.Name = "txtBookLinkText"
        Me.txtBookLinkText.Password = False
        Me.txtBookLinkText.RecordName = "template"
        Me.txtBookLinkText.SelectionStart = 0
        Me.txtBookLinkText.Size = New System.Drawing.Size(440, 24)
        Me.txtBookLinkText.Svmc = 0
        Me.txtBookLinkText.TabIndex = 2
        Me.txtBookLinkText.Type = DorleVo.DmsTextBox.DataType.TextType
        Me.txtBookLinkText.Vmc = 0
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(8, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(22, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Text"
        Me.Label17.TextAlign = Nothing
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 12
        Me.MenuItem2.Text = "Web Portal Url"
        '
        'frmNewMimetoEmailEdit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 682)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.pnlPreview)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnHeaderPreview)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNewMimetoEmailEdit"
        Me.Text = "Transactional Email Template Editor"
        Me.Controls.SetChildIndex(Me.btnHeaderPreview, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.pnlPreview, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.Label16, 0)
        Me.Controls.SetChildIndex(Me.GroupBox5, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlPreview.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
