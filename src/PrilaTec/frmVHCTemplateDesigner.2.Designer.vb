Partial Class frmVHCTemplateDesigner
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVHCTemplateDesigner))
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.lblTemplateId = New DorleVo.DmsLabel()
        Me.lblTemplateDescription = New DorleVo.DmsLabel()
        Me.txtTemplateDescription = New DorleVo.DmsTextBox()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnLoad = New DorleVo.DmsButton()
        Me.btnNew = New DorleVo.DmsButton()
        Me.gbGroups = New DorleVo.DmsGroupControl()
        Me.tcGroups = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.DummyGroup = New DevExpress.XtraEditors.TileItem()
        Me.btnDeleteGroup = New DorleVo.DmsButton()
        Me.btnNewGroup = New DorleVo.DmsButton()
        Me.btnTyreSettings = New DorleVo.DmsButton()
        Me.DmsGroupControl2 = New DorleVo.DmsGroupControl()
        Me.gbItemDetails = New System.Windows.Forms.GroupBox()
        Me.btnRemoveComment = New DorleVo.DmsButton()
        Me.btnAddComment = New DorleVo.DmsButton()
        Me.lblComments = New DorleVo.DmsLabel()
        Me.tblComments = New DorleVo.DmsTable()
        Me.cbTyreItem = New DorleVo.DmsCheckBox()
        Me.cbWalkroundVideo = New DorleVo.DmsCheckBox()
        Me.lblItemDescription = New DorleVo.DmsLabel()
        Me.txtItemDescription = New DorleVo.DmsTextBox()
        Me.txtItemRef = New DorleVo.DmsTextBox()
        Me.lblItemRef = New DorleVo.DmsLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.btnNewItem = New DorleVo.DmsButton()
        Me.tcItems = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.DummyItem = New DevExpress.XtraEditors.TileItem()
        Me.txtGroupName = New DorleVo.DmsTextBox()
        Me.lblGroupName = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTable1 = New DorleVo.DmsTable()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.ddlTemplateId = New DorleVo.DmsLookup()
        Me.btnRename = New DorleVo.DmsButton()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.btnDeleteTemplate = New DorleVo.DmsButton()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.txtTemplateId = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.btnImportVHC = New DorleVo.DmsButton()
        Me.btnDuplicateVHC = New DorleVo.DmsButton()
        Me.txtImageUrl = New DorleVo.DmsTextBox()
        Me.btnUpload = New System.Windows.Forms.Button()
        Me.lblImage = New DorleVo.DmsLabel()
        Me.btnWalkaroundSettings = New DorleVo.DmsButton()
        CType(Me.gbGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbGroups.SuspendLayout()
        CType(Me.DmsGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl2.SuspendLayout()
        Me.gbItemDetails.SuspendLayout()
        CType(Me.cbTyreItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbWalkroundVideo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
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
        'lblTemplateId
        '
        Me.lblTemplateId.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTemplateId.ImageAlign = Nothing
        Me.lblTemplateId.Location = New System.Drawing.Point(30, 24)
        Me.lblTemplateId.Name = "lblTemplateId"
        Me.lblTemplateId.Size = New System.Drawing.Size(57, 13)
        Me.lblTemplateId.TabIndex = 2
        Me.lblTemplateId.Text = "Template Id"
        Me.lblTemplateId.TextAlign = Nothing
        '
        'lblTemplateDescription
        '
        Me.lblTemplateDescription.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTemplateDescription.ImageAlign = Nothing
        Me.lblTemplateDescription.Location = New System.Drawing.Point(594, 49)
        Me.lblTemplateDescription.Name = "lblTemplateDescription"
        Me.lblTemplateDescription.Size = New System.Drawing.Size(67, 13)
        Me.lblTemplateDescription.TabIndex = 4
        Me.lblTemplateDescription.Text = "Template Title"
        Me.lblTemplateDescription.TextAlign = Nothing
        '
        'txtTemplateDescription
        '
        Me.txtTemplateDescription.AIPrompt = ""
        Me.txtTemplateDescription.Amc = 2
        Me.txtTemplateDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTemplateDescription.DmsDataControl = Nothing
        Me.txtTemplateDescription.HintText = ""
        Me.txtTemplateDescription.IsModified = False
        Me.txtTemplateDescription.IsSage = False
        Me.txtTemplateDescription.Location = New System.Drawing.Point(700, 49)
        Me.txtTemplateDescription.MultiLine = False
        Me.txtTemplateDescription.MultiLineSeperator = "ü"
        Me.txtTemplateDescription.Name = "txtTemplateDescription"
        Me.txtTemplateDescription.Padding = New System.Windows.Forms.Padding(1)
        Me.txtTemplateDescription.Password = False
        Me.txtTemplateDescription.ReadOnly = False
        Me.txtTemplateDescription.RecordName = "Template"
        Me.txtTemplateDescription.SelectionStart = 0
        Me.txtTemplateDescription.Size = New System.Drawing.Size(387, 26)
        Me.txtTemplateDescription.Svmc = 0
        Me.txtTemplateDescription.TabIndex = 5
        Me.txtTemplateDescription.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.txtTemplateDescription.Vmc = 0
        Me.txtTemplateDescription.WordWrap = False
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseBorderColor = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.Appearance.Options.UseTextOptions = True
        Me.btnSave.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSave.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSave.AppearanceHovered.Options.UseBackColor = True
        Me.btnSave.AppearanceHovered.Options.UseForeColor = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.Location = New System.Drawing.Point(111, 49)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnLoad
        '
        Me.btnLoad.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnLoad.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnLoad.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnLoad.Appearance.Options.UseBackColor = True
        Me.btnLoad.Appearance.Options.UseBorderColor = True
        Me.btnLoad.Appearance.Options.UseForeColor = True
        Me.btnLoad.Appearance.Options.UseTextOptions = True
        Me.btnLoad.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnLoad.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnLoad.AppearanceHovered.Options.UseBackColor = True
        Me.btnLoad.AppearanceHovered.Options.UseForeColor = True
        Me.btnLoad.DefaultButton = False
        Me.btnLoad.DmsDataControl = Nothing
        Me.btnLoad.Location = New System.Drawing.Point(30, 49)
        Me.btnLoad.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnLoad.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnLoad.TabIndex = 7
        Me.btnLoad.Text = "Load"
        Me.btnLoad.UseVisualStyleBackColor = False
        '
        'btnNew
        '
        Me.btnNew.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNew.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnNew.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNew.Appearance.Options.UseBackColor = True
        Me.btnNew.Appearance.Options.UseBorderColor = True
        Me.btnNew.Appearance.Options.UseForeColor = True
        Me.btnNew.Appearance.Options.UseTextOptions = True
        Me.btnNew.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnNew.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnNew.AppearanceHovered.Options.UseBackColor = True
        Me.btnNew.AppearanceHovered.Options.UseForeColor = True
        Me.btnNew.DefaultButton = False
        Me.btnNew.DmsDataControl = Nothing
        Me.btnNew.Location = New System.Drawing.Point(192, 49)
        Me.btnNew.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNew.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.TabIndex = 8
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'gbGroups
        '
        Me.gbGroups.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbGroups.Appearance.Options.UseBackColor = True
        Me.gbGroups.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gbGroups.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.gbGroups.AppearanceCaption.Options.UseFont = True
        Me.gbGroups.AppearanceCaption.Options.UseForeColor = True
        Me.gbGroups.Controls.Add(Me.tcGroups)
        Me.gbGroups.Controls.Add(Me.btnDeleteGroup)
        Me.gbGroups.Controls.Add(Me.btnNewGroup)
        Me.gbGroups.Location = New System.Drawing.Point(8, 77)
        Me.gbGroups.Name = "gbGroups"
        Me.gbGroups.Padding = New System.Windows.Forms.Padding(2)
        Me.gbGroups.Size = New System.Drawing.Size(309, 666)
        Me.gbGroups.TabIndex = 9
        Me.gbGroups.Text = "Groups"
        '
        'tcGroups
        '
        Me.tcGroups.AllowDrag = False
        Me.tcGroups.AllowDragTilesBetweenGroups = False
        Me.tcGroups.AllowSelectedItem = True
        Me.tcGroups.Groups.Add(Me.TileGroup1)
        Me.tcGroups.ItemCheckMode = DevExpress.XtraEditors.TileItemCheckMode.Single
        Me.tcGroups.Location = New System.Drawing.Point(7, 55)
        Me.tcGroups.MaxId = 1
        Me.tcGroups.Name = "tcGroups"
        Me.tcGroups.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tcGroups.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.tcGroups.Size = New System.Drawing.Size(295, 598)
        Me.tcGroups.TabIndex = 2
        Me.tcGroups.Text = "Group Tile Cards"
        '
        'TileGroup1
        '
        Me.TileGroup1.Items.Add(Me.DummyGroup)
        Me.TileGroup1.Name = "TileGroup1"
        Me.TileGroup1.Text = "TileGroup1"
        '
        'DummyGroup
        '
        Me.DummyGroup.AppearanceItem.Normal.BackColor = System.Drawing.Color.Lavender
        Me.DummyGroup.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Lavender
        Me.DummyGroup.AppearanceItem.Normal.Options.UseBackColor = True
        Me.DummyGroup.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement1.Appearance.Normal.BackColor = System.Drawing.Color.Transparent
        TileItemElement1.Appearance.Normal.BorderColor = System.Drawing.Color.Transparent
        TileItemElement1.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        TileItemElement1.Appearance.Normal.FontStyleDelta = System.Drawing.FontStyle.Bold
        TileItemElement1.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement1.Appearance.Normal.Options.UseBackColor = True
        TileItemElement1.Appearance.Normal.Options.UseBorderColor = True
        TileItemElement1.Appearance.Normal.Options.UseFont = True
        TileItemElement1.Appearance.Normal.Options.UseForeColor = True
        TileItemElement1.Text = "Group Name"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TileItemElement2.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement2.Appearance.Normal.Options.UseFont = True
        TileItemElement2.Appearance.Normal.Options.UseForeColor = True
        TileItemElement2.Text = "Item Ref 1"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement2.TextLocation = New System.Drawing.Point(0, 40)
        TileItemElement3.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TileItemElement3.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement3.Appearance.Normal.Options.UseFont = True
        TileItemElement3.Appearance.Normal.Options.UseForeColor = True
        TileItemElement3.Text = "Item Ref 2"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement3.TextLocation = New System.Drawing.Point(0, 60)
        TileItemElement4.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TileItemElement4.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement4.Appearance.Normal.Options.UseFont = True
        TileItemElement4.Appearance.Normal.Options.UseForeColor = True
        TileItemElement4.Text = "Item Ref 3"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement4.TextLocation = New System.Drawing.Point(0, 80)
        TileItemElement5.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TileItemElement5.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement5.Appearance.Normal.Options.UseFont = True
        TileItemElement5.Appearance.Normal.Options.UseForeColor = True
        TileItemElement5.Text = "Item Ref 4"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement5.TextLocation = New System.Drawing.Point(0, 100)
        TileItemElement6.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TileItemElement6.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement6.Appearance.Normal.Options.UseFont = True
        TileItemElement6.Appearance.Normal.Options.UseForeColor = True
        TileItemElement6.Text = "Item Ref 5"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement6.TextLocation = New System.Drawing.Point(0, 120)
        TileItemElement7.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TileItemElement7.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement7.Appearance.Normal.Options.UseFont = True
        TileItemElement7.Appearance.Normal.Options.UseForeColor = True
        TileItemElement7.Text = "Item Ref 6"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement7.TextLocation = New System.Drawing.Point(0, 140)
        TileItemElement8.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TileItemElement8.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement8.Appearance.Normal.Options.UseFont = True
        TileItemElement8.Appearance.Normal.Options.UseForeColor = True
        TileItemElement8.Text = "Item Ref 7"
        TileItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement8.TextLocation = New System.Drawing.Point(0, 160)
        TileItemElement9.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TileItemElement9.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement9.Appearance.Normal.Options.UseFont = True
        TileItemElement9.Appearance.Normal.Options.UseForeColor = True
        TileItemElement9.Text = "Item Ref 8"
        TileItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement9.TextLocation = New System.Drawing.Point(0, 180)
        TileItemElement10.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TileItemElement10.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement10.Appearance.Normal.Options.UseFont = True
        TileItemElement10.Appearance.Normal.Options.UseForeColor = True
        TileItemElement10.Text = "Item Ref 9"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement10.TextLocation = New System.Drawing.Point(0, 200)
        TileItemElement11.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TileItemElement11.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement11.Appearance.Normal.Options.UseFont = True
        TileItemElement11.Appearance.Normal.Options.UseForeColor = True
        TileItemElement11.Text = "Item Ref 10"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement11.TextLocation = New System.Drawing.Point(0, 220)
        Me.DummyGroup.Elements.Add(TileItemElement1)
        Me.DummyGroup.Elements.Add(TileItemElement2)
        Me.DummyGroup.Elements.Add(TileItemElement3)
        Me.DummyGroup.Elements.Add(TileItemElement4)
        Me.DummyGroup.Elements.Add(TileItemElement5)
        Me.DummyGroup.Elements.Add(TileItemElement6)
        Me.DummyGroup.Elements.Add(TileItemElement7)
        Me.DummyGroup.Elements.Add(TileItemElement8)
        Me.DummyGroup.Elements.Add(TileItemElement9)
        Me.DummyGroup.Elements.Add(TileItemElement10)
        Me.DummyGroup.Elements.Add(TileItemElement11)
        Me.DummyGroup.Id = 0
        Me.DummyGroup.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.DummyGroup.Name = "DummyGroup"
        '
        'btnDeleteGroup
        '
        Me.btnDeleteGroup.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteGroup.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnDeleteGroup.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteGroup.Appearance.Options.UseBackColor = True
        Me.btnDeleteGroup.Appearance.Options.UseBorderColor = True
        Me.btnDeleteGroup.Appearance.Options.UseForeColor = True
        Me.btnDeleteGroup.Appearance.Options.UseTextOptions = True
        Me.btnDeleteGroup.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnDeleteGroup.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnDeleteGroup.AppearanceHovered.Options.UseBackColor = True
        Me.btnDeleteGroup.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteGroup.DefaultButton = False
        Me.btnDeleteGroup.DmsDataControl = Nothing
        Me.btnDeleteGroup.Location = New System.Drawing.Point(227, 26)
        Me.btnDeleteGroup.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDeleteGroup.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDeleteGroup.Name = "btnDeleteGroup"
        Me.btnDeleteGroup.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteGroup.TabIndex = 1
        Me.btnDeleteGroup.Text = "Delete Group"
        Me.btnDeleteGroup.UseVisualStyleBackColor = False
        '
        'btnNewGroup
        '
        Me.btnNewGroup.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNewGroup.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnNewGroup.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNewGroup.Appearance.Options.UseBackColor = True
        Me.btnNewGroup.Appearance.Options.UseBorderColor = True
        Me.btnNewGroup.Appearance.Options.UseForeColor = True
        Me.btnNewGroup.Appearance.Options.UseTextOptions = True
        Me.btnNewGroup.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnNewGroup.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnNewGroup.AppearanceHovered.Options.UseBackColor = True
        Me.btnNewGroup.AppearanceHovered.Options.UseForeColor = True
        Me.btnNewGroup.DefaultButton = False
        Me.btnNewGroup.DmsDataControl = Nothing
        Me.btnNewGroup.Location = New System.Drawing.Point(146, 26)
        Me.btnNewGroup.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNewGroup.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNewGroup.Name = "btnNewGroup"
        Me.btnNewGroup.Size = New System.Drawing.Size(75, 23)
        Me.btnNewGroup.TabIndex = 0
        Me.btnNewGroup.Text = "New Group"
        Me.btnNewGroup.UseVisualStyleBackColor = False
        '
        'btnTyreSettings
        '
        Me.btnTyreSettings.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTyreSettings.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnTyreSettings.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnTyreSettings.Appearance.Options.UseBackColor = True
        Me.btnTyreSettings.Appearance.Options.UseBorderColor = True
        Me.btnTyreSettings.Appearance.Options.UseForeColor = True
        Me.btnTyreSettings.Appearance.Options.UseTextOptions = True
        Me.btnTyreSettings.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnTyreSettings.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnTyreSettings.AppearanceHovered.Options.UseBackColor = True
        Me.btnTyreSettings.AppearanceHovered.Options.UseForeColor = True
        Me.btnTyreSettings.DefaultButton = False
        Me.btnTyreSettings.DmsDataControl = Nothing
        Me.btnTyreSettings.Location = New System.Drawing.Point(355, 19)
        Me.btnTyreSettings.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnTyreSettings.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnTyreSettings.Name = "btnTyreSettings"
        Me.btnTyreSettings.Size = New System.Drawing.Size(103, 23)
        Me.btnTyreSettings.TabIndex = 3
        Me.btnTyreSettings.Text = "Tyre Settings"
        Me.btnTyreSettings.UseVisualStyleBackColor = False
        '
        'DmsGroupControl2
        '
        Me.DmsGroupControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsGroupControl2.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl2.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl2.Controls.Add(Me.gbItemDetails)
        Me.DmsGroupControl2.Controls.Add(Me.GroupBox1)
        Me.DmsGroupControl2.Controls.Add(Me.txtGroupName)
        Me.DmsGroupControl2.Controls.Add(Me.lblGroupName)
        Me.DmsGroupControl2.Location = New System.Drawing.Point(323, 77)
        Me.DmsGroupControl2.Name = "DmsGroupControl2"
        Me.DmsGroupControl2.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl2.Size = New System.Drawing.Size(1064, 666)
        Me.DmsGroupControl2.TabIndex = 10
        Me.DmsGroupControl2.Text = "Group Details"
        '
        'gbItemDetails
        '
        Me.gbItemDetails.Controls.Add(Me.btnRemoveComment)
        Me.gbItemDetails.Controls.Add(Me.btnAddComment)
        Me.gbItemDetails.Controls.Add(Me.lblComments)
        Me.gbItemDetails.Controls.Add(Me.tblComments)
        Me.gbItemDetails.Controls.Add(Me.cbTyreItem)
        Me.gbItemDetails.Controls.Add(Me.cbWalkroundVideo)
        Me.gbItemDetails.Controls.Add(Me.lblItemDescription)
        Me.gbItemDetails.Controls.Add(Me.txtItemDescription)
        Me.gbItemDetails.Controls.Add(Me.txtItemRef)
        Me.gbItemDetails.Controls.Add(Me.lblItemRef)
        Me.gbItemDetails.Location = New System.Drawing.Point(346, 55)
        Me.gbItemDetails.Name = "gbItemDetails"
        Me.gbItemDetails.Size = New System.Drawing.Size(709, 597)
        Me.gbItemDetails.TabIndex = 6
        Me.gbItemDetails.TabStop = False
        Me.gbItemDetails.Text = "Item Details"
        '
        'btnRemoveComment
        '
        Me.btnRemoveComment.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemoveComment.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveComment.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemoveComment.Appearance.Options.UseBackColor = True
        Me.btnRemoveComment.Appearance.Options.UseBorderColor = True
        Me.btnRemoveComment.Appearance.Options.UseForeColor = True
        Me.btnRemoveComment.Appearance.Options.UseTextOptions = True
        Me.btnRemoveComment.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveComment.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRemoveComment.AppearanceHovered.Options.UseBackColor = True
        Me.btnRemoveComment.AppearanceHovered.Options.UseForeColor = True
        Me.btnRemoveComment.DefaultButton = False
        Me.btnRemoveComment.DmsDataControl = Nothing
        Me.btnRemoveComment.Location = New System.Drawing.Point(406, 568)
        Me.btnRemoveComment.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRemoveComment.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRemoveComment.Name = "btnRemoveComment"
        Me.btnRemoveComment.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveComment.TabIndex = 8
        Me.btnRemoveComment.Text = "Remove"
        Me.btnRemoveComment.UseVisualStyleBackColor = False
        '
        'btnAddComment
        '
        Me.btnAddComment.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddComment.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddComment.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddComment.Appearance.Options.UseBackColor = True
        Me.btnAddComment.Appearance.Options.UseBorderColor = True
        Me.btnAddComment.Appearance.Options.UseForeColor = True
        Me.btnAddComment.Appearance.Options.UseTextOptions = True
        Me.btnAddComment.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddComment.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnAddComment.AppearanceHovered.Options.UseBackColor = True
        Me.btnAddComment.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddComment.DefaultButton = False
        Me.btnAddComment.DmsDataControl = Nothing
        Me.btnAddComment.Location = New System.Drawing.Point(325, 568)
        Me.btnAddComment.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddComment.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAddComment.Name = "btnAddComment"
        Me.btnAddComment.Size = New System.Drawing.Size(75, 23)
        Me.btnAddComment.TabIndex = 7
        Me.btnAddComment.Text = "Add"
        Me.btnAddComment.UseVisualStyleBackColor = False
        '
        'lblComments
        '
        Me.lblComments.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblComments.ImageAlign = Nothing
        Me.lblComments.Location = New System.Drawing.Point(25, 123)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(50, 13)
        Me.lblComments.TabIndex = 6
        Me.lblComments.Text = "Comments"
        Me.lblComments.TextAlign = Nothing
        '
        'tblComments
        '
        Me.tblComments.AllowManualSort = False
        Me.tblComments.AllowMultiSelect = False
        Me.tblComments.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblComments.Appearance.Options.UseFont = True
        Me.tblComments.Backcolor = System.Drawing.Color.Empty
        Me.tblComments.CacheResults = False
        Me.tblComments.Checked = False
        Me.tblComments.Cols = 0
        Me.tblComments.ColumnAutoSize = True
        Me.tblComments.DmsDataControl = Nothing
        Me.tblComments.Location = New System.Drawing.Point(25, 141)
        Me.tblComments.Name = "tblComments"
        Me.tblComments.NoRefresh = False
        Me.tblComments.Size = New System.Drawing.Size(643, 421)
        Me.tblComments.TabIndex = 5
        Me.tblComments.TableStyle = DorleVo.DmsTable.Style.Default
        '
        'cbTyreItem
        '
        Me.cbTyreItem.Amc = 6
        Me.cbTyreItem.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbTyreItem.DmsDataControl = Nothing
        Me.cbTyreItem.enabled = True
        Me.cbTyreItem.FlatStyle = Nothing
        Me.cbTyreItem.Location = New System.Drawing.Point(51, 98)
        Me.cbTyreItem.Name = "cbTyreItem"
        Me.cbTyreItem.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTyreItem.Properties.Appearance.Options.UseFont = True
        Me.cbTyreItem.Properties.Caption = "Tyre Item?"
        Me.cbTyreItem.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbTyreItem.RecordName = "Template"
        Me.cbTyreItem.Size = New System.Drawing.Size(75, 19)
        Me.cbTyreItem.Svmc = 0
        Me.cbTyreItem.TabIndex = 4
        Me.cbTyreItem.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.cbTyreItem.TextImageRelation = Nothing
        Me.cbTyreItem.UseVisualStyleBackColor = False
        Me.cbTyreItem.Vmc = 0
        '
        'cbWalkroundVideo
        '
        Me.cbWalkroundVideo.Amc = 11
        Me.cbWalkroundVideo.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbWalkroundVideo.DmsDataControl = Nothing
        Me.cbWalkroundVideo.enabled = True
        Me.cbWalkroundVideo.FlatStyle = Nothing
        Me.cbWalkroundVideo.Location = New System.Drawing.Point(155, 98)
        Me.cbWalkroundVideo.Name = "cbWalkroundVideo"
        Me.cbWalkroundVideo.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbWalkroundVideo.Properties.Appearance.Options.UseFont = True
        Me.cbWalkroundVideo.Properties.Caption = "Walk Around Video?"
        Me.cbWalkroundVideo.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbWalkroundVideo.RecordName = "Template"
        Me.cbWalkroundVideo.Size = New System.Drawing.Size(125, 19)
        Me.cbWalkroundVideo.Svmc = 0
        Me.cbWalkroundVideo.TabIndex = 9
        Me.cbWalkroundVideo.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.cbWalkroundVideo.TextImageRelation = Nothing
        Me.cbWalkroundVideo.UseVisualStyleBackColor = False
        Me.cbWalkroundVideo.Vmc = 0
        '
        'lblItemDescription
        '
        Me.lblItemDescription.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblItemDescription.ImageAlign = Nothing
        Me.lblItemDescription.Location = New System.Drawing.Point(25, 71)
        Me.lblItemDescription.Name = "lblItemDescription"
        Me.lblItemDescription.Size = New System.Drawing.Size(78, 13)
        Me.lblItemDescription.TabIndex = 3
        Me.lblItemDescription.Text = "Item Description"
        Me.lblItemDescription.TextAlign = Nothing
        '
        'txtItemDescription
        '
        Me.txtItemDescription.AIPrompt = ""
        Me.txtItemDescription.Amc = 5
        Me.txtItemDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtItemDescription.DmsDataControl = Nothing
        Me.txtItemDescription.HintText = ""
        Me.txtItemDescription.IsModified = False
        Me.txtItemDescription.IsSage = False
        Me.txtItemDescription.Location = New System.Drawing.Point(109, 66)
        Me.txtItemDescription.MultiLine = False
        Me.txtItemDescription.MultiLineSeperator = "ü"
        Me.txtItemDescription.Name = "txtItemDescription"
        Me.txtItemDescription.Padding = New System.Windows.Forms.Padding(1)
        Me.txtItemDescription.Password = False
        Me.txtItemDescription.ReadOnly = False
        Me.txtItemDescription.RecordName = "Template"
        Me.txtItemDescription.SelectionStart = 0
        Me.txtItemDescription.Size = New System.Drawing.Size(519, 26)
        Me.txtItemDescription.Svmc = 0
        Me.txtItemDescription.TabIndex = 2
        Me.txtItemDescription.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.txtItemDescription.Vmc = 0
        Me.txtItemDescription.WordWrap = False
        '
        'txtItemRef
        '
        Me.txtItemRef.AIPrompt = ""
        Me.txtItemRef.Amc = 4
        Me.txtItemRef.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtItemRef.DmsDataControl = Nothing
        Me.txtItemRef.HintText = ""
        Me.txtItemRef.IsModified = False
        Me.txtItemRef.IsSage = False
        Me.txtItemRef.Location = New System.Drawing.Point(109, 34)
        Me.txtItemRef.MultiLine = False
        Me.txtItemRef.MultiLineSeperator = "ü"
        Me.txtItemRef.Name = "txtItemRef"
        Me.txtItemRef.Padding = New System.Windows.Forms.Padding(1)
        Me.txtItemRef.Password = False
        Me.txtItemRef.ReadOnly = False
        Me.txtItemRef.RecordName = "Template"
        Me.txtItemRef.SelectionStart = 0
        Me.txtItemRef.Size = New System.Drawing.Size(519, 26)
        Me.txtItemRef.Svmc = 0
        Me.txtItemRef.TabIndex = 1
        Me.txtItemRef.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.txtItemRef.Vmc = 0
        Me.txtItemRef.WordWrap = False
        '
        'lblItemRef
        '
        Me.lblItemRef.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblItemRef.ImageAlign = Nothing
        Me.lblItemRef.Location = New System.Drawing.Point(60, 39)
        Me.lblItemRef.Name = "lblItemRef"
        Me.lblItemRef.Size = New System.Drawing.Size(43, 13)
        Me.lblItemRef.TabIndex = 0
        Me.lblItemRef.Text = "Item Ref"
        Me.lblItemRef.TextAlign = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DmsButton1)
        Me.GroupBox1.Controls.Add(Me.btnNewItem)
        Me.GroupBox1.Controls.Add(Me.tcItems)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(333, 598)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Items"
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseBorderColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.Appearance.Options.UseTextOptions = True
        Me.DmsButton1.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton1.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.Location = New System.Drawing.Point(252, 20)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 2
        Me.DmsButton1.Text = "Delete Item"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'btnNewItem
        '
        Me.btnNewItem.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNewItem.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnNewItem.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNewItem.Appearance.Options.UseBackColor = True
        Me.btnNewItem.Appearance.Options.UseBorderColor = True
        Me.btnNewItem.Appearance.Options.UseForeColor = True
        Me.btnNewItem.Appearance.Options.UseTextOptions = True
        Me.btnNewItem.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnNewItem.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnNewItem.AppearanceHovered.Options.UseBackColor = True
        Me.btnNewItem.AppearanceHovered.Options.UseForeColor = True
        Me.btnNewItem.DefaultButton = False
        Me.btnNewItem.DmsDataControl = Nothing
        Me.btnNewItem.Location = New System.Drawing.Point(171, 20)
        Me.btnNewItem.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNewItem.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNewItem.Name = "btnNewItem"
        Me.btnNewItem.Size = New System.Drawing.Size(75, 23)
        Me.btnNewItem.TabIndex = 1
        Me.btnNewItem.Text = "New Item"
        Me.btnNewItem.UseVisualStyleBackColor = False
        '
        'tcItems
        '
        Me.tcItems.AllowDrag = False
        Me.tcItems.AllowDragTilesBetweenGroups = False
        Me.tcItems.AllowSelectedItem = True
        Me.tcItems.Groups.Add(Me.TileGroup2)
        Me.tcItems.ItemCheckMode = DevExpress.XtraEditors.TileItemCheckMode.Single
        Me.tcItems.Location = New System.Drawing.Point(6, 49)
        Me.tcItems.MaxId = 1
        Me.tcItems.Name = "tcItems"
        Me.tcItems.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tcItems.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.tcItems.Size = New System.Drawing.Size(321, 548)
        Me.tcItems.TabIndex = 0
        Me.tcItems.Text = "TileControl1"
        '
        'TileGroup2
        '
        Me.TileGroup2.Items.Add(Me.DummyItem)
        Me.TileGroup2.Name = "TileGroup2"
        Me.TileGroup2.Text = "TileGroup2"
        '
        'DummyItem
        '
        Me.DummyItem.AppearanceItem.Normal.BackColor = System.Drawing.Color.Lavender
        Me.DummyItem.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Lavender
        Me.DummyItem.AppearanceItem.Normal.Options.UseBackColor = True
        Me.DummyItem.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement12.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        TileItemElement12.Appearance.Normal.FontStyleDelta = System.Drawing.FontStyle.Bold
        TileItemElement12.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement12.Appearance.Normal.Options.UseFont = True
        TileItemElement12.Appearance.Normal.Options.UseForeColor = True
        TileItemElement12.Appearance.Normal.Options.UseTextOptions = True
        TileItemElement12.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement12.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement12.Text = "Item Ref"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement13.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TileItemElement13.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement13.Appearance.Normal.Options.UseFont = True
        TileItemElement13.Appearance.Normal.Options.UseForeColor = True
        TileItemElement13.Appearance.Normal.Options.UseTextOptions = True
        TileItemElement13.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        TileItemElement13.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement13.Text = "<description>"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.Manual
        TileItemElement13.TextLocation = New System.Drawing.Point(0, 50)
        Me.DummyItem.Elements.Add(TileItemElement12)
        Me.DummyItem.Elements.Add(TileItemElement13)
        Me.DummyItem.Id = 0
        Me.DummyItem.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.DummyItem.Name = "DummyItem"
        '
        'txtGroupName
        '
        Me.txtGroupName.AIPrompt = ""
        Me.txtGroupName.Amc = 3
        Me.txtGroupName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtGroupName.DmsDataControl = Nothing
        Me.txtGroupName.HintText = ""
        Me.txtGroupName.IsModified = False
        Me.txtGroupName.IsSage = False
        Me.txtGroupName.Location = New System.Drawing.Point(97, 26)
        Me.txtGroupName.MultiLine = False
        Me.txtGroupName.MultiLineSeperator = "ü"
        Me.txtGroupName.Name = "txtGroupName"
        Me.txtGroupName.Padding = New System.Windows.Forms.Padding(1)
        Me.txtGroupName.Password = False
        Me.txtGroupName.ReadOnly = False
        Me.txtGroupName.RecordName = "Template"
        Me.txtGroupName.SelectionStart = 0
        Me.txtGroupName.Size = New System.Drawing.Size(206, 26)
        Me.txtGroupName.Svmc = 0
        Me.txtGroupName.TabIndex = 4
        Me.txtGroupName.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.txtGroupName.Vmc = 0
        Me.txtGroupName.WordWrap = False
        '
        'lblGroupName
        '
        Me.lblGroupName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblGroupName.ImageAlign = Nothing
        Me.lblGroupName.Location = New System.Drawing.Point(32, 31)
        Me.lblGroupName.Name = "lblGroupName"
        Me.lblGroupName.Size = New System.Drawing.Size(59, 13)
        Me.lblGroupName.TabIndex = 0
        Me.lblGroupName.Text = "Group Name"
        Me.lblGroupName.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(32, 31)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(59, 13)
        Me.DmsLabel2.TabIndex = 0
        Me.DmsLabel2.Text = "Group Name"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 0
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(97, 26)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = Nothing
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(206, 26)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsTable1
        '
        Me.DmsTable1.AllowManualSort = False
        Me.DmsTable1.AllowMultiSelect = False
        Me.DmsTable1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTable1.Appearance.Options.UseFont = True
        Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable1.CacheResults = False
        Me.DmsTable1.Checked = False
        Me.DmsTable1.Cols = 0
        Me.DmsTable1.ColumnAutoSize = True
        Me.DmsTable1.DmsDataControl = Nothing
        Me.DmsTable1.Location = New System.Drawing.Point(25, 141)
        Me.DmsTable1.Name = "DmsTable1"
        Me.DmsTable1.NoRefresh = False
        Me.DmsTable1.Size = New System.Drawing.Size(456, 173)
        Me.DmsTable1.TabIndex = 5
        Me.DmsTable1.TableStyle = DorleVo.DmsTable.Style.Default
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseBorderColor = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.Appearance.Options.UseTextOptions = True
        Me.DmsButton2.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton2.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton2.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton2.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.Location = New System.Drawing.Point(7, 26)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 3
        Me.DmsButton2.Text = "Tyre Settings"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseBorderColor = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.Appearance.Options.UseTextOptions = True
        Me.btnCancel.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnCancel.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnCancel.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancel.AppearanceHovered.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(276, 19)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Load"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'ddlTemplateId
        '
        Me.ddlTemplateId.AllowCreate = False
        Me.ddlTemplateId.Amc = 10
        Me.ddlTemplateId.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlTemplateId.Appearance.Options.UseFont = True
        Me.ddlTemplateId.CacheResults = False
        Me.ddlTemplateId.DefaultValue = "0"
        Me.ddlTemplateId.Description = Nothing
        Me.ddlTemplateId.DmsDataControl = Nothing
        Me.ddlTemplateId.DmsRecordName = "Template"
        Me.ddlTemplateId.IsCompany = False
        Me.ddlTemplateId.Location = New System.Drawing.Point(93, 19)
        Me.ddlTemplateId.LookupAmc = "1"
        Me.ddlTemplateId.LookupData = ""
        Me.ddlTemplateId.LookupFileName = "PROFILE.TABLES"
        Me.ddlTemplateId.LookupItemName = "VHC.TEMPLATES"
        Me.ddlTemplateId.Name = "ddlTemplateId"
        Me.ddlTemplateId.Size = New System.Drawing.Size(255, 24)
        Me.ddlTemplateId.Svmc = 0
        Me.ddlTemplateId.TabIndex = 16
        Me.ddlTemplateId.Value = Nothing
        Me.ddlTemplateId.Vmc = 0
        '
        'btnRename
        '
        Me.btnRename.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRename.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRename.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRename.Appearance.Options.UseBackColor = True
        Me.btnRename.Appearance.Options.UseBorderColor = True
        Me.btnRename.Appearance.Options.UseForeColor = True
        Me.btnRename.Appearance.Options.UseTextOptions = True
        Me.btnRename.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRename.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRename.AppearanceHovered.Options.UseBackColor = True
        Me.btnRename.AppearanceHovered.Options.UseForeColor = True
        Me.btnRename.DefaultButton = False
        Me.btnRename.DmsDataControl = Nothing
        Me.btnRename.Location = New System.Drawing.Point(1012, 20)
        Me.btnRename.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRename.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRename.Name = "btnRename"
        Me.btnRename.Size = New System.Drawing.Size(75, 23)
        Me.btnRename.TabIndex = 17
        Me.btnRename.Text = "Rename"
        Me.btnRename.UseVisualStyleBackColor = False
        '
        'DmsButton3
        '
        Me.DmsButton3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton3.Appearance.Options.UseBackColor = True
        Me.DmsButton3.Appearance.Options.UseBorderColor = True
        Me.DmsButton3.Appearance.Options.UseForeColor = True
        Me.DmsButton3.Appearance.Options.UseTextOptions = True
        Me.DmsButton3.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton3.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton3.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton3.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.DmsDataControl = Nothing
        Me.DmsButton3.Location = New System.Drawing.Point(273, 49)
        Me.DmsButton3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton3.TabIndex = 17
        Me.DmsButton3.Text = "Rename"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'btnDeleteTemplate
        '
        Me.btnDeleteTemplate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteTemplate.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnDeleteTemplate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteTemplate.Appearance.Options.UseBackColor = True
        Me.btnDeleteTemplate.Appearance.Options.UseBorderColor = True
        Me.btnDeleteTemplate.Appearance.Options.UseForeColor = True
        Me.btnDeleteTemplate.Appearance.Options.UseTextOptions = True
        Me.btnDeleteTemplate.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnDeleteTemplate.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnDeleteTemplate.AppearanceHovered.Options.UseBackColor = True
        Me.btnDeleteTemplate.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteTemplate.DefaultButton = False
        Me.btnDeleteTemplate.DmsDataControl = Nothing
        Me.btnDeleteTemplate.Location = New System.Drawing.Point(273, 49)
        Me.btnDeleteTemplate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDeleteTemplate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDeleteTemplate.Name = "btnDeleteTemplate"
        Me.btnDeleteTemplate.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteTemplate.TabIndex = 18
        Me.btnDeleteTemplate.Text = "Delete"
        Me.btnDeleteTemplate.UseVisualStyleBackColor = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(597, 24)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(97, 13)
        Me.DmsLabel1.TabIndex = 19
        Me.DmsLabel1.Text = "Current Template Id"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'txtTemplateId
        '
        Me.txtTemplateId.AIPrompt = ""
        Me.txtTemplateId.Amc = 1
        Me.txtTemplateId.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTemplateId.DmsDataControl = Nothing
        Me.txtTemplateId.HintText = ""
        Me.txtTemplateId.IsModified = False
        Me.txtTemplateId.IsSage = False
        Me.txtTemplateId.Location = New System.Drawing.Point(700, 19)
        Me.txtTemplateId.MultiLine = False
        Me.txtTemplateId.MultiLineSeperator = "ü"
        Me.txtTemplateId.Name = "txtTemplateId"
        Me.txtTemplateId.Padding = New System.Windows.Forms.Padding(1)
        Me.txtTemplateId.Password = False
        Me.txtTemplateId.ReadOnly = True
        Me.txtTemplateId.RecordName = "Template"
        Me.txtTemplateId.SelectionStart = 0
        Me.txtTemplateId.Size = New System.Drawing.Size(306, 26)
        Me.txtTemplateId.Svmc = 0
        Me.txtTemplateId.TabIndex = 20
        Me.txtTemplateId.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.txtTemplateId.Vmc = 0
        Me.txtTemplateId.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(700, 19)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Template"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(208, 26)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 20
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'btnImportVHC
        '
        Me.btnImportVHC.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnImportVHC.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnImportVHC.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnImportVHC.Appearance.Options.UseBackColor = True
        Me.btnImportVHC.Appearance.Options.UseBorderColor = True
        Me.btnImportVHC.Appearance.Options.UseForeColor = True
        Me.btnImportVHC.Appearance.Options.UseTextOptions = True
        Me.btnImportVHC.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnImportVHC.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnImportVHC.AppearanceHovered.Options.UseBackColor = True
        Me.btnImportVHC.AppearanceHovered.Options.UseForeColor = True
        Me.btnImportVHC.DefaultButton = False
        Me.btnImportVHC.DmsDataControl = Nothing
        Me.btnImportVHC.Location = New System.Drawing.Point(435, 49)
        Me.btnImportVHC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnImportVHC.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnImportVHC.Name = "btnImportVHC"
        Me.btnImportVHC.Size = New System.Drawing.Size(76, 23)
        Me.btnImportVHC.TabIndex = 21
        Me.btnImportVHC.Text = "Import VHC"
        Me.btnImportVHC.UseVisualStyleBackColor = False
        '
        'btnDuplicateVHC
        '
        Me.btnDuplicateVHC.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDuplicateVHC.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnDuplicateVHC.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDuplicateVHC.Appearance.Options.UseBackColor = True
        Me.btnDuplicateVHC.Appearance.Options.UseBorderColor = True
        Me.btnDuplicateVHC.Appearance.Options.UseForeColor = True
        Me.btnDuplicateVHC.Appearance.Options.UseTextOptions = True
        Me.btnDuplicateVHC.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnDuplicateVHC.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnDuplicateVHC.AppearanceHovered.Options.UseBackColor = True
        Me.btnDuplicateVHC.AppearanceHovered.Options.UseForeColor = True
        Me.btnDuplicateVHC.DefaultButton = False
        Me.btnDuplicateVHC.DmsDataControl = Nothing
        Me.btnDuplicateVHC.Location = New System.Drawing.Point(354, 49)
        Me.btnDuplicateVHC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDuplicateVHC.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDuplicateVHC.Name = "btnDuplicateVHC"
        Me.btnDuplicateVHC.Size = New System.Drawing.Size(75, 23)
        Me.btnDuplicateVHC.TabIndex = 22
        Me.btnDuplicateVHC.Text = "Duplicate"
        Me.btnDuplicateVHC.UseVisualStyleBackColor = False
        '
        'txtImageUrl
        '
        Me.txtImageUrl.AIPrompt = ""
        Me.txtImageUrl.Amc = 24
        Me.txtImageUrl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtImageUrl.DmsDataControl = Nothing
        Me.txtImageUrl.HintText = ""
        Me.txtImageUrl.IsModified = False
        Me.txtImageUrl.IsSage = False
        Me.txtImageUrl.Location = New System.Drawing.Point(1093, 34)
        Me.txtImageUrl.MultiLine = False
        Me.txtImageUrl.MultiLineSeperator = "ü"
        Me.txtImageUrl.Name = "txtImageUrl"
        Me.txtImageUrl.Padding = New System.Windows.Forms.Padding(1)
        Me.txtImageUrl.Password = False
        Me.txtImageUrl.ReadOnly = True
        Me.txtImageUrl.RecordName = "vhc"
        Me.txtImageUrl.SelectionStart = 0
        Me.txtImageUrl.Size = New System.Drawing.Size(204, 41)
        Me.txtImageUrl.Svmc = 0
        Me.txtImageUrl.TabIndex = 36
        Me.txtImageUrl.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.txtImageUrl.Vmc = 0
        Me.txtImageUrl.WordWrap = False
        '
        'btnUpload
        '
        Me.btnUpload.BackColor = System.Drawing.Color.White
        Me.btnUpload.Location = New System.Drawing.Point(1303, 42)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnUpload.TabIndex = 35
        Me.btnUpload.Text = "Upload"
        Me.btnUpload.UseVisualStyleBackColor = False
        '
        'lblImage
        '
        Me.lblImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblImage.ImageAlign = Nothing
        Me.lblImage.Location = New System.Drawing.Point(1110, 19)
        Me.lblImage.Name = "lblImage"
        Me.lblImage.Size = New System.Drawing.Size(30, 13)
        Me.lblImage.TabIndex = 37
        Me.lblImage.Text = "Image"
        Me.lblImage.TextAlign = Nothing
        '
        'btnWalkaroundSettings
        '
        Me.btnWalkaroundSettings.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnWalkaroundSettings.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnWalkaroundSettings.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnWalkaroundSettings.Appearance.Options.UseBackColor = True
        Me.btnWalkaroundSettings.Appearance.Options.UseBorderColor = True
        Me.btnWalkaroundSettings.Appearance.Options.UseForeColor = True
        Me.btnWalkaroundSettings.Appearance.Options.UseTextOptions = True
        Me.btnWalkaroundSettings.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnWalkaroundSettings.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnWalkaroundSettings.AppearanceHovered.Options.UseBackColor = True
        Me.btnWalkaroundSettings.AppearanceHovered.Options.UseForeColor = True
        Me.btnWalkaroundSettings.DefaultButton = False
        Me.btnWalkaroundSettings.DmsDataControl = Nothing
        Me.btnWalkaroundSettings.Enabled = False
        Me.btnWalkaroundSettings.Location = New System.Drawing.Point(464, 19)
        Me.btnWalkaroundSettings.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnWalkaroundSettings.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnWalkaroundSettings.Name = "btnWalkaroundSettings"
        Me.btnWalkaroundSettings.Size = New System.Drawing.Size(112, 23)
        Me.btnWalkaroundSettings.TabIndex = 23
        Me.btnWalkaroundSettings.Text = "Walkaround Settings"
        Me.btnWalkaroundSettings.UseVisualStyleBackColor = False
        '
        'frmVHCTemplateDesigner
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1393, 768)
        Me.Controls.Add(Me.lblImage)
        Me.Controls.Add(Me.txtImageUrl)
        Me.Controls.Add(Me.btnUpload)
        Me.Controls.Add(Me.btnDuplicateVHC)
        Me.Controls.Add(Me.btnImportVHC)
        Me.Controls.Add(Me.btnWalkaroundSettings)
        Me.Controls.Add(Me.btnTyreSettings)
        Me.Controls.Add(Me.txtTemplateId)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.btnDeleteTemplate)
        Me.Controls.Add(Me.btnRename)
        Me.Controls.Add(Me.ddlTemplateId)
        Me.Controls.Add(Me.DmsGroupControl2)
        Me.Controls.Add(Me.gbGroups)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtTemplateDescription)
        Me.Controls.Add(Me.lblTemplateDescription)
        Me.Controls.Add(Me.lblTemplateId)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmVHCTemplateDesigner.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmVHCTemplateDesigner.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmVHCTemplateDesigner"
        Me.Text = "VHC Template Designer [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.lblTemplateId, 0)
        Me.Controls.SetChildIndex(Me.lblTemplateDescription, 0)
        Me.Controls.SetChildIndex(Me.txtTemplateDescription, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnLoad, 0)
        Me.Controls.SetChildIndex(Me.btnNew, 0)
        Me.Controls.SetChildIndex(Me.gbGroups, 0)
        Me.Controls.SetChildIndex(Me.DmsGroupControl2, 0)
        Me.Controls.SetChildIndex(Me.ddlTemplateId, 0)
        Me.Controls.SetChildIndex(Me.btnRename, 0)
        Me.Controls.SetChildIndex(Me.btnDeleteTemplate, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtTemplateId, 0)
        Me.Controls.SetChildIndex(Me.btnTyreSettings, 0)
        Me.Controls.SetChildIndex(Me.btnWalkaroundSettings, 0)
        Me.Controls.SetChildIndex(Me.btnImportVHC, 0)
        Me.Controls.SetChildIndex(Me.btnDuplicateVHC, 0)
        Me.Controls.SetChildIndex(Me.btnUpload, 0)
        Me.Controls.SetChildIndex(Me.txtImageUrl, 0)
        Me.Controls.SetChildIndex(Me.lblImage, 0)
        CType(Me.gbGroups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbGroups.ResumeLayout(False)
        CType(Me.DmsGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl2.ResumeLayout(False)
        Me.DmsGroupControl2.PerformLayout()
        Me.gbItemDetails.ResumeLayout(False)
        Me.gbItemDetails.PerformLayout()
        CType(Me.cbTyreItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbWalkroundVideo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
