<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmBumperSettings
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBumperSettings))
        Dim dictionaryFileInfo1 As SpiceLogic.HtmlEditorControl.Domain.DesignTime.DictionaryFileInfo = New SpiceLogic.HtmlEditorControl.Domain.DesignTime.DictionaryFileInfo()
        Me.DmsAccountList2 = New DorleVo.DmsAccountList()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.HtmlEditor = New SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Fields = New System.Windows.Forms.ToolStripComboBox()
        Me.addfield = New System.Windows.Forms.ToolStripButton()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.TemplateComboBox = New System.Windows.Forms.ComboBox()
        Me.SaveTemplateButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DmsFields = New DorleVo.DmsTable()
        Me.HtmlEditor.Toolbar1.SuspendLayout()
        Me.HtmlEditor.Toolbar2.SuspendLayout()
        Me.HtmlEditor.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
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
        'DmsAccountList2
        '
        Me.DmsAccountList2.AllCompanies = False
        Me.DmsAccountList2.Amc = CType(3, Short)
        Me.DmsAccountList2.DmsDataControl = Nothing
        Me.DmsAccountList2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList2.Location = New System.Drawing.Point(150, 60)
        Me.DmsAccountList2.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList2.Name = "DmsAccountList2"
        Me.DmsAccountList2.RecordName = "BumperData"
        Me.DmsAccountList2.Size = New System.Drawing.Size(311, 24)
        Me.DmsAccountList2.Svmc = CType(0, Short)
        Me.DmsAccountList2.TabIndex = 52
        Me.DmsAccountList2.Type = DorleVo.DmsAccountList.AccountType.IMC
        Me.DmsAccountList2.Vmc = CType(2, Short)
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = CType(3, Short)
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(150, 21)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "BumperData"
        Me.DmsAccountList1.Size = New System.Drawing.Size(311, 24)
        Me.DmsAccountList1.Svmc = CType(0, Short)
        Me.DmsAccountList1.TabIndex = 51
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.IncRevAccount
        Me.DmsAccountList1.Vmc = CType(1, Short)
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(478, 60)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl15.TabIndex = 50
        Me.LabelControl15.Text = "Secret key"
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.Amc = CType(3, Short)
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(546, 60)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.RecordName = "BumperData"
        Me.DmsTextBox20.SelectionStart = CType(0, Object)
        Me.DmsTextBox20.Size = New System.Drawing.Size(319, 26)
        Me.DmsTextBox20.Svmc = CType(0, Short)
        Me.DmsTextBox20.TabIndex = 49
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox20.Vmc = CType(5, Short)
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(492, 21)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl14.TabIndex = 48
        Me.LabelControl14.Text = "API key"
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.Amc = CType(3, Short)
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(546, 21)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.RecordName = "BumperData"
        Me.DmsTextBox19.SelectionStart = CType(0, Object)
        Me.DmsTextBox19.Size = New System.Drawing.Size(319, 26)
        Me.DmsTextBox19.Svmc = CType(0, Short)
        Me.DmsTextBox19.TabIndex = 47
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox19.Vmc = CType(4, Short)
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(9, 100)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(135, 13)
        Me.LabelControl13.TabIndex = 46
        Me.LabelControl13.Text = "Percentage of bumper costs"
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.Amc = CType(3, Short)
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(150, 100)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.RecordName = "BumperData"
        Me.DmsTextBox18.SelectionStart = CType(0, Object)
        Me.DmsTextBox18.Size = New System.Drawing.Size(85, 26)
        Me.DmsTextBox18.Svmc = CType(0, Short)
        Me.DmsTextBox18.TabIndex = 45
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox18.Vmc = CType(3, Short)
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(12, 60)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(122, 13)
        Me.LabelControl8.TabIndex = 44
        Me.LabelControl8.Text = "internal account for costs"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(12, 21)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl7.TabIndex = 43
        Me.LabelControl7.Text = "Bumper account"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(740, 103)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(125, 23)
        Me.SimpleButton3.TabIndex = 53
        Me.SimpleButton3.Text = "Save Settings"
        '
        'HtmlEditor
        '
        Me.HtmlEditor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HtmlEditor.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.HtmlEditor.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.HtmlEditor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.HtmlEditor.BtnAlignCenter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnAlignCenter.Image = CType(resources.GetObject("HtmlEditor.BtnAlignCenter.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnAlignCenter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnAlignCenter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnAlignCenter.Name = "_factoryBtnAlignCenter"
        Me.HtmlEditor.BtnAlignCenter.Size = New System.Drawing.Size(26, 26)
        Me.HtmlEditor.BtnAlignCenter.Text = "Align Centre"
        '
        'HtmlEditor.BtnAlignLeft
        '
        Me.HtmlEditor.BtnAlignLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnAlignLeft.Image = CType(resources.GetObject("HtmlEditor.BtnAlignLeft.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnAlignLeft.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnAlignLeft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnAlignLeft.Name = "_factoryBtnAlignLeft"
        Me.HtmlEditor.BtnAlignLeft.Size = New System.Drawing.Size(26, 26)
        Me.HtmlEditor.BtnAlignLeft.Text = "Align Left"
        '
        'HtmlEditor.BtnAlignRight
        '
        Me.HtmlEditor.BtnAlignRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnAlignRight.Image = CType(resources.GetObject("HtmlEditor.BtnAlignRight.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnAlignRight.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnAlignRight.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnAlignRight.Name = "_factoryBtnAlignRight"
        Me.HtmlEditor.BtnAlignRight.Size = New System.Drawing.Size(26, 26)
        Me.HtmlEditor.BtnAlignRight.Text = "Align Right"
        '
        'HtmlEditor.BtnBodyStyle
        '
        Me.HtmlEditor.BtnBodyStyle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnBodyStyle.Image = CType(resources.GetObject("HtmlEditor.BtnBodyStyle.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnBodyStyle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnBodyStyle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnBodyStyle.Name = "_factoryBtnBodyStyle"
        Me.HtmlEditor.BtnBodyStyle.Size = New System.Drawing.Size(27, 26)
        Me.HtmlEditor.BtnBodyStyle.Text = "Document Style "
        '
        'HtmlEditor.BtnBold
        '
        Me.HtmlEditor.BtnBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnBold.Image = CType(resources.GetObject("HtmlEditor.BtnBold.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnBold.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnBold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnBold.Name = "_factoryBtnBold"
        Me.HtmlEditor.BtnBold.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnBold.Text = "Bold"
        '
        'HtmlEditor.BtnCopy
        '
        Me.HtmlEditor.BtnCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnCopy.Image = CType(resources.GetObject("HtmlEditor.BtnCopy.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnCopy.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnCopy.Name = "_factoryBtnCopy"
        Me.HtmlEditor.BtnCopy.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnCopy.Text = "Copy"
        '
        'HtmlEditor.BtnCut
        '
        Me.HtmlEditor.BtnCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnCut.Image = CType(resources.GetObject("HtmlEditor.BtnCut.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnCut.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnCut.Name = "_factoryBtnCut"
        Me.HtmlEditor.BtnCut.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnCut.Text = "Cut"
        '
        'HtmlEditor.BtnFontColor
        '
        Me.HtmlEditor.BtnFontColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnFontColor.Image = CType(resources.GetObject("HtmlEditor.BtnFontColor.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnFontColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnFontColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnFontColor.Name = "_factoryBtnFontColor"
        Me.HtmlEditor.BtnFontColor.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnFontColor.Text = "Apply Font Color"
        '
        'HtmlEditor.BtnFormatRedo
        '
        Me.HtmlEditor.BtnFormatRedo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnFormatRedo.Image = CType(resources.GetObject("HtmlEditor.BtnFormatRedo.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnFormatRedo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnFormatRedo.Name = "_factoryBtnRedo"
        Me.HtmlEditor.BtnFormatRedo.Size = New System.Drawing.Size(24, 26)
        Me.HtmlEditor.BtnFormatRedo.Text = "Redo"
        '
        'HtmlEditor.BtnFormatReset
        '
        Me.HtmlEditor.BtnFormatReset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnFormatReset.Image = CType(resources.GetObject("HtmlEditor.BtnFormatReset.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnFormatReset.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnFormatReset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnFormatReset.Name = "_factoryBtnFormatReset"
        Me.HtmlEditor.BtnFormatReset.Size = New System.Drawing.Size(34, 26)
        Me.HtmlEditor.BtnFormatReset.Text = "Remove Format"
        '
        'HtmlEditor.BtnFormatUndo
        '
        Me.HtmlEditor.BtnFormatUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnFormatUndo.Image = CType(resources.GetObject("HtmlEditor.BtnFormatUndo.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnFormatUndo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnFormatUndo.Name = "_factoryBtnUndo"
        Me.HtmlEditor.BtnFormatUndo.Size = New System.Drawing.Size(24, 26)
        Me.HtmlEditor.BtnFormatUndo.Text = "Undo"
        '
        'HtmlEditor.BtnHighlightColor
        '
        Me.HtmlEditor.BtnHighlightColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnHighlightColor.Image = CType(resources.GetObject("HtmlEditor.BtnHighlightColor.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnHighlightColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnHighlightColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnHighlightColor.Name = "_factoryBtnHighlightColor"
        Me.HtmlEditor.BtnHighlightColor.Size = New System.Drawing.Size(27, 26)
        Me.HtmlEditor.BtnHighlightColor.Text = "Apply Highlight Color"
        '
        'HtmlEditor.BtnHorizontalRule
        '
        Me.HtmlEditor.BtnHorizontalRule.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnHorizontalRule.Image = CType(resources.GetObject("HtmlEditor.BtnHorizontalRule.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnHorizontalRule.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnHorizontalRule.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnHorizontalRule.Name = "_factoryBtnHorizontalRule"
        Me.HtmlEditor.BtnHorizontalRule.Size = New System.Drawing.Size(24, 26)
        Me.HtmlEditor.BtnHorizontalRule.Text = "Insert Horizontal Rule"
        '
        'HtmlEditor.BtnHyperlink
        '
        Me.HtmlEditor.BtnHyperlink.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnHyperlink.Image = CType(resources.GetObject("HtmlEditor.BtnHyperlink.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnHyperlink.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnHyperlink.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnHyperlink.Name = "_factoryBtnHyperlink"
        Me.HtmlEditor.BtnHyperlink.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnHyperlink.Text = "Hyperlink"
        '
        'HtmlEditor.BtnImage
        '
        Me.HtmlEditor.BtnImage.AccessibleName = "_factoryBtnImage"
        Me.HtmlEditor.BtnImage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnImage.Image = CType(resources.GetObject("HtmlEditor.BtnImage.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnImage.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnImage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnImage.Name = "_factoryBtnImage"
        Me.HtmlEditor.BtnImage.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnImage.Text = "Image"
        '
        'HtmlEditor.BtnIndent
        '
        Me.HtmlEditor.BtnIndent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnIndent.Image = CType(resources.GetObject("HtmlEditor.BtnIndent.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnIndent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnIndent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnIndent.Name = "_factoryBtnIndent"
        Me.HtmlEditor.BtnIndent.Size = New System.Drawing.Size(27, 26)
        Me.HtmlEditor.BtnIndent.Text = "Indent"
        '
        'HtmlEditor.BtnInsertYouTubeVideo
        '
        Me.HtmlEditor.BtnInsertYouTubeVideo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnInsertYouTubeVideo.Image = CType(resources.GetObject("HtmlEditor.BtnInsertYouTubeVideo.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnInsertYouTubeVideo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnInsertYouTubeVideo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnInsertYouTubeVideo.Name = "_factoryBtnInsertYouTubeVideo"
        Me.HtmlEditor.BtnInsertYouTubeVideo.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnInsertYouTubeVideo.Text = "Insert YouTube Video"
        '
        'HtmlEditor.BtnItalic
        '
        Me.HtmlEditor.BtnItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnItalic.Image = CType(resources.GetObject("HtmlEditor.BtnItalic.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnItalic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnItalic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnItalic.Name = "_factoryBtnItalic"
        Me.HtmlEditor.BtnItalic.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnItalic.Text = "Italic"
        '
        'HtmlEditor.BtnNew
        '
        Me.HtmlEditor.BtnNew.AccessibleName = "_factoryBtnNew"
        Me.HtmlEditor.BtnNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnNew.Image = CType(resources.GetObject("HtmlEditor.BtnNew.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnNew.Name = "_factoryBtnNew"
        Me.HtmlEditor.BtnNew.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnNew.Text = "New"
        '
        'HtmlEditor.BtnOpen
        '
        Me.HtmlEditor.BtnOpen.AccessibleName = "_factoryBtnOpen"
        Me.HtmlEditor.BtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnOpen.Image = CType(resources.GetObject("HtmlEditor.BtnOpen.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnOpen.Name = "_factoryBtnOpen"
        Me.HtmlEditor.BtnOpen.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnOpen.Text = "Open"
        '
        'HtmlEditor.BtnOrderedList
        '
        Me.HtmlEditor.BtnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnOrderedList.Image = CType(resources.GetObject("HtmlEditor.BtnOrderedList.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnOrderedList.Name = "_factoryBtnOrderedList"
        Me.HtmlEditor.BtnOrderedList.Size = New System.Drawing.Size(24, 26)
        Me.HtmlEditor.BtnOrderedList.Text = "Numbered List"
        '
        'HtmlEditor.BtnOutdent
        '
        Me.HtmlEditor.BtnOutdent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnOutdent.Image = CType(resources.GetObject("HtmlEditor.BtnOutdent.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnOutdent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnOutdent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnOutdent.Name = "_factoryBtnOutdent"
        Me.HtmlEditor.BtnOutdent.Size = New System.Drawing.Size(27, 26)
        Me.HtmlEditor.BtnOutdent.Text = "Outdent"
        '
        'HtmlEditor.BtnPaste
        '
        Me.HtmlEditor.BtnPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnPaste.Image = CType(resources.GetObject("HtmlEditor.BtnPaste.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnPaste.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnPaste.Name = "_factoryBtnPaste"
        Me.HtmlEditor.BtnPaste.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnPaste.Text = "Paste"
        '
        'HtmlEditor.BtnPasteFromMSWord
        '
        Me.HtmlEditor.BtnPasteFromMSWord.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnPasteFromMSWord.Image = CType(resources.GetObject("HtmlEditor.BtnPasteFromMSWord.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnPasteFromMSWord.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnPasteFromMSWord.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnPasteFromMSWord.Name = "_factoryBtnPasteFromMSWord"
        Me.HtmlEditor.BtnPasteFromMSWord.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnPasteFromMSWord.Text = "Paste the Content that you Copied from MS Word"
        '
        'HtmlEditor.BtnPrint
        '
        Me.HtmlEditor.BtnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnPrint.Image = CType(resources.GetObject("HtmlEditor.BtnPrint.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnPrint.Name = "_factoryBtnPrint"
        Me.HtmlEditor.BtnPrint.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnPrint.Text = "Print"
        '
        'HtmlEditor.BtnSave
        '
        Me.HtmlEditor.BtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnSave.Image = CType(resources.GetObject("HtmlEditor.BtnSave.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnSave.Name = "_factoryBtnSave"
        Me.HtmlEditor.BtnSave.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnSave.Text = "Save"
        '
        'HtmlEditor.BtnSearch
        '
        Me.HtmlEditor.BtnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnSearch.Image = CType(resources.GetObject("HtmlEditor.BtnSearch.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnSearch.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnSearch.Name = "_factoryBtnSearch"
        Me.HtmlEditor.BtnSearch.Size = New System.Drawing.Size(24, 26)
        Me.HtmlEditor.BtnSearch.Text = "Search"
        '
        'HtmlEditor.BtnSpellCheck
        '
        Me.HtmlEditor.BtnSpellCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnSpellCheck.Image = CType(resources.GetObject("HtmlEditor.BtnSpellCheck.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnSpellCheck.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnSpellCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnSpellCheck.Name = "_factoryBtnSpellCheck"
        Me.HtmlEditor.BtnSpellCheck.Size = New System.Drawing.Size(26, 26)
        Me.HtmlEditor.BtnSpellCheck.Text = "Check Spelling"
        '
        'HtmlEditor.BtnStrikeThrough
        '
        Me.HtmlEditor.BtnStrikeThrough.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnStrikeThrough.Image = CType(resources.GetObject("HtmlEditor.BtnStrikeThrough.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnStrikeThrough.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnStrikeThrough.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnStrikeThrough.Name = "_factoryBtnStrikeThrough"
        Me.HtmlEditor.BtnStrikeThrough.Size = New System.Drawing.Size(24, 26)
        Me.HtmlEditor.BtnStrikeThrough.Text = "Strike Thru"
        '
        'HtmlEditor.BtnSubscript
        '
        Me.HtmlEditor.BtnSubscript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnSubscript.Image = CType(resources.GetObject("HtmlEditor.BtnSubscript.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnSubscript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnSubscript.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnSubscript.Name = "_factoryBtnSubscript"
        Me.HtmlEditor.BtnSubscript.Size = New System.Drawing.Size(27, 26)
        Me.HtmlEditor.BtnSubscript.Text = "Subscript"
        '
        'HtmlEditor.BtnSuperScript
        '
        Me.HtmlEditor.BtnSuperScript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnSuperScript.Image = CType(resources.GetObject("HtmlEditor.BtnSuperScript.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnSuperScript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnSuperScript.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnSuperScript.Name = "_factoryBtnSuperScript"
        Me.HtmlEditor.BtnSuperScript.Size = New System.Drawing.Size(27, 26)
        Me.HtmlEditor.BtnSuperScript.Text = "Superscript"
        '
        'HtmlEditor.BtnSymbol
        '
        Me.HtmlEditor.BtnSymbol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnSymbol.Image = CType(resources.GetObject("HtmlEditor.BtnSymbol.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnSymbol.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnSymbol.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnSymbol.Name = "_factoryBtnSymbol"
        Me.HtmlEditor.BtnSymbol.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnSymbol.Text = "Insert Symbols"
        '
        'HtmlEditor.BtnTable
        '
        Me.HtmlEditor.BtnTable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnTable.Image = CType(resources.GetObject("HtmlEditor.BtnTable.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnTable.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnTable.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnTable.Name = "_factoryBtnTable"
        Me.HtmlEditor.BtnTable.Size = New System.Drawing.Size(24, 26)
        Me.HtmlEditor.BtnTable.Text = "Table"
        '
        'HtmlEditor.BtnUnderline
        '
        Me.HtmlEditor.BtnUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnUnderline.Image = CType(resources.GetObject("HtmlEditor.BtnUnderline.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnUnderline.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnUnderline.Name = "_factoryBtnUnderline"
        Me.HtmlEditor.BtnUnderline.Size = New System.Drawing.Size(23, 26)
        Me.HtmlEditor.BtnUnderline.Text = "Underline"
        '
        'HtmlEditor.BtnUnOrderedList
        '
        Me.HtmlEditor.BtnUnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnUnOrderedList.Image = CType(resources.GetObject("HtmlEditor.BtnUnOrderedList.Image"), System.Drawing.Image)
        Me.HtmlEditor.BtnUnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnUnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnUnOrderedList.Name = "_factoryBtnUnOrderedList"
        Me.HtmlEditor.BtnUnOrderedList.Size = New System.Drawing.Size(24, 26)
        Me.HtmlEditor.BtnUnOrderedList.Text = "Bullet List"
        '
        'HtmlEditor.CmbFontName
        '
        Me.HtmlEditor.CmbFontName.AddSystemFonts = True
        Me.HtmlEditor.CmbFontName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.HtmlEditor.CmbFontName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.HtmlEditor.CmbFontName.MaxDropDownItems = 17
        Me.HtmlEditor.CmbFontName.Name = "_factoryCmbFontName"
        Me.HtmlEditor.CmbFontName.Size = New System.Drawing.Size(125, 29)
        Me.HtmlEditor.CmbFontName.Text = "Times New Roman"
        '
        'HtmlEditor.CmbFontSize
        '
        Me.HtmlEditor.CmbFontSize.Name = "_factoryCmbFontSize"
        Me.HtmlEditor.CmbFontSize.Size = New System.Drawing.Size(75, 29)
        Me.HtmlEditor.CmbFontSize.Text = "12pt"
        '
        'HtmlEditor.CmbTitleInsert
        '
        Me.HtmlEditor.CmbTitleInsert.Name = "_factoryCmbTitleInsert"
        Me.HtmlEditor.CmbTitleInsert.Size = New System.Drawing.Size(100, 29)
        '
        'HtmlEditor
        '
        Me.HtmlEditor.EditorContextMenuStrip = Nothing
        Me.HtmlEditor.HeaderStyleContentElementID = "page_style"
        Me.HtmlEditor.HorizontalScroll = Nothing
        Me.HtmlEditor.Location = New System.Drawing.Point(6, 27)
        Me.HtmlEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.HtmlEditor.Name = "HtmlEditor"
        Me.HtmlEditor.Options.ConvertFileUrlsToLocalPaths = True
        Me.HtmlEditor.Options.CustomDOCTYPE = Nothing
        Me.HtmlEditor.Options.DisableEditorRightClick = True
        Me.HtmlEditor.Options.FooterTagNavigatorFont = Nothing
        Me.HtmlEditor.Options.FooterTagNavigatorTextColor = System.Drawing.Color.Teal
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.ConnectionMode = SpiceLogic.HtmlEditorControl.Domain.BOs.UserOptions.FTPSettings.ConnectionModes.Active
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.Host = Nothing
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.Password = Nothing
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.Port = Nothing
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.RemoteFolderPath = Nothing
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.Timeout = 4000
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.UrlOfTheRemoteFolderPath = Nothing
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.UserName = Nothing
        Me.HtmlEditor.Options.PasteImageFromClipboardBehavior = SpiceLogic.HtmlEditorControl.Domain.BOs.UserOptions.UserOption.ImageStorage.Internal
        Me.HtmlEditor.Size = New System.Drawing.Size(738, 373)
        Me.HtmlEditor.SpellCheckOptions.CurlyUnderlineImageFilePath = Nothing
        dictionaryFileInfo1.AffixFilePath = Nothing
        dictionaryFileInfo1.DictionaryFilePath = Nothing
        dictionaryFileInfo1.EnableUserDictionary = True
        dictionaryFileInfo1.UserDictionaryFilePath = Nothing
        Me.HtmlEditor.SpellCheckOptions.DictionaryFile = dictionaryFileInfo1
        Me.HtmlEditor.SpellCheckOptions.NHunspellDllFolderPath = Nothing
        Me.HtmlEditor.SpellCheckOptions.WaitAlertMessage = "Searching next messpelled word..... (please wait)"
        Me.HtmlEditor.TabIndex = 60
        '
        'HtmlEditor.TlstrpSeparator1
        '
        Me.HtmlEditor.TlstrpSeparator1.Name = "_toolStripSeparator1"
        Me.HtmlEditor.TlstrpSeparator1.Size = New System.Drawing.Size(6, 29)
        '
        'HtmlEditor.TlstrpSeparator2
        '
        Me.HtmlEditor.TlstrpSeparator2.Name = "_toolStripSeparator2"
        Me.HtmlEditor.TlstrpSeparator2.Size = New System.Drawing.Size(6, 29)
        '
        'HtmlEditor.TlstrpSeparator3
        '
        Me.HtmlEditor.TlstrpSeparator3.Name = "_toolStripSeparator3"
        Me.HtmlEditor.TlstrpSeparator3.Size = New System.Drawing.Size(6, 29)
        '
        'HtmlEditor.TlstrpSeparator4
        '
        Me.HtmlEditor.TlstrpSeparator4.Name = "_toolStripSeparator4"
        Me.HtmlEditor.TlstrpSeparator4.Size = New System.Drawing.Size(6, 29)
        '
        'HtmlEditor.TlstrpSeparator5
        '
        Me.HtmlEditor.TlstrpSeparator5.Name = "_toolStripSeparator5"
        Me.HtmlEditor.TlstrpSeparator5.Size = New System.Drawing.Size(6, 29)
        '
        'HtmlEditor.TlstrpSeparator6
        '
        Me.HtmlEditor.TlstrpSeparator6.Name = "_toolStripSeparator6"
        Me.HtmlEditor.TlstrpSeparator6.Size = New System.Drawing.Size(6, 29)
        '
        'HtmlEditor.TlstrpSeparator7
        '
        Me.HtmlEditor.TlstrpSeparator7.Name = "_toolStripSeparator7"
        Me.HtmlEditor.TlstrpSeparator7.Size = New System.Drawing.Size(6, 29)
        '
        'HtmlEditor.TlstrpSeparator8
        '
        Me.HtmlEditor.TlstrpSeparator8.Name = "_toolStripSeparator8"
        Me.HtmlEditor.TlstrpSeparator8.Size = New System.Drawing.Size(6, 29)
        '
        'HtmlEditor.TlstrpSeparator9
        '
        Me.HtmlEditor.TlstrpSeparator9.Name = "_toolStripSeparator9"
        Me.HtmlEditor.TlstrpSeparator9.Size = New System.Drawing.Size(6, 29)
        '
        'HtmlEditor.Toolbar1
        '
        Me.HtmlEditor.Toolbar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.HtmlEditor.Toolbar1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.HtmlEditor.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HtmlEditor.BtnNew, Me.HtmlEditor.BtnOpen, Me.HtmlEditor.BtnSave, Me.HtmlEditor.TlstrpSeparator1, Me.HtmlEditor.CmbFontName, Me.HtmlEditor.CmbFontSize, Me.HtmlEditor.TlstrpSeparator2, Me.HtmlEditor.BtnCut, Me.HtmlEditor.BtnCopy, Me.HtmlEditor.BtnPaste, Me.HtmlEditor.BtnPasteFromMSWord, Me.HtmlEditor.TlstrpSeparator3, Me.HtmlEditor.BtnBold, Me.HtmlEditor.BtnItalic, Me.HtmlEditor.BtnUnderline, Me.HtmlEditor.TlstrpSeparator4, Me.HtmlEditor.BtnFormatReset, Me.HtmlEditor.BtnFormatUndo, Me.HtmlEditor.BtnFormatRedo, Me.HtmlEditor.BtnPrint, Me.HtmlEditor.BtnSpellCheck, Me.HtmlEditor.BtnSearch, Me.ToolStripSeparator1})
        Me.HtmlEditor.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.HtmlEditor.Toolbar1.Name = "WinFormHtmlEditor_Toolbar1"
        Me.HtmlEditor.Toolbar1.Size = New System.Drawing.Size(738, 29)
        Me.HtmlEditor.Toolbar1.TabIndex = 0
        '
        'HtmlEditor.Toolbar2
        '
        Me.HtmlEditor.Toolbar2.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HtmlEditor.Toolbar2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.HtmlEditor.Toolbar2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HtmlEditor.BtnImage, Me.HtmlEditor.CmbTitleInsert, Me.HtmlEditor.BtnHighlightColor, Me.HtmlEditor.BtnFontColor, Me.HtmlEditor.TlstrpSeparator5, Me.HtmlEditor.BtnHyperlink, Me.HtmlEditor.BtnInsertYouTubeVideo, Me.HtmlEditor.BtnTable, Me.HtmlEditor.BtnSymbol, Me.HtmlEditor.BtnHorizontalRule, Me.HtmlEditor.TlstrpSeparator6, Me.HtmlEditor.BtnOrderedList, Me.HtmlEditor.BtnUnOrderedList, Me.HtmlEditor.TlstrpSeparator7, Me.HtmlEditor.BtnAlignLeft, Me.HtmlEditor.BtnAlignCenter, Me.HtmlEditor.BtnAlignRight, Me.HtmlEditor.TlstrpSeparator8, Me.HtmlEditor.BtnOutdent, Me.HtmlEditor.BtnIndent, Me.HtmlEditor.TlstrpSeparator9, Me.HtmlEditor.BtnStrikeThrough, Me.HtmlEditor.BtnSuperScript, Me.HtmlEditor.BtnSubscript, Me.HtmlEditor.BtnBodyStyle, Me.ToolStripSeparator2, Me.Fields, Me.addfield})
        Me.HtmlEditor.Toolbar2.Location = New System.Drawing.Point(0, 29)
        Me.HtmlEditor.Toolbar2.Name = "WinFormHtmlEditor_Toolbar2"
        Me.HtmlEditor.Toolbar2.Size = New System.Drawing.Size(738, 29)
        Me.HtmlEditor.Toolbar2.TabIndex = 0
        '
        'HtmlEditor.ToolbarContextMenuStrip
        '
        Me.HtmlEditor.ToolbarContextMenuStrip = Nothing
        '
        'HtmlEditor.ToolbarFooter
        '
        Me.HtmlEditor.ToolbarFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HtmlEditor.ToolbarFooter.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.HtmlEditor.ToolbarFooter.Location = New System.Drawing.Point(0, 543)
        Me.HtmlEditor.ToolbarFooter.Name = "WinFormHtmlEditor_ToolbarFooter"
        Me.HtmlEditor.ToolbarFooter.Size = New System.Drawing.Size(1089, 27)
        Me.HtmlEditor.ToolbarFooter.TabIndex = 7
        Me.HtmlEditor.ToolbarFooter.Visible = False
        '
        'HtmlEditor.VerticalScroll
        '
        Me.HtmlEditor.VerticalScroll = Nothing
        Me.HtmlEditor.z__ignore = False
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
        Me.Fields.Size = New System.Drawing.Size(121, 23)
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
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.TemplateComboBox)
        Me.GroupControl1.Controls.Add(Me.SaveTemplateButton)
        Me.GroupControl1.Controls.Add(Me.HtmlEditor)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 150)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(885, 406)
        Me.GroupControl1.TabIndex = 61
        Me.GroupControl1.Text = "Templates"
        '
        'TemplateComboBox
        '
        Me.TemplateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TemplateComboBox.FormattingEnabled = True
        Me.TemplateComboBox.Items.AddRange(New Object() {"Email", "Success Page", "Failure Page"})
        Me.TemplateComboBox.Location = New System.Drawing.Point(751, 55)
        Me.TemplateComboBox.Name = "TemplateComboBox"
        Me.TemplateComboBox.Size = New System.Drawing.Size(121, 21)
        Me.TemplateComboBox.TabIndex = 65
        '
        'SaveTemplateButton
        '
        Me.SaveTemplateButton.Location = New System.Drawing.Point(751, 377)
        Me.SaveTemplateButton.Name = "SaveTemplateButton"
        Me.SaveTemplateButton.Size = New System.Drawing.Size(129, 23)
        Me.SaveTemplateButton.TabIndex = 64
        Me.SaveTemplateButton.Text = "Save Template"
        '
        'DmsFields
        '
        Me.DmsFields.AllowManualSort = False
        Me.DmsFields.AllowMultiSelect = False
        Me.DmsFields.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsFields.Appearance.Options.UseFont = True
        Me.DmsFields.Backcolor = System.Drawing.Color.Empty
        Me.DmsFields.Checked = False
        Me.DmsFields.Cols = 0
        Me.DmsFields.ColumnAutoSize = True
        Me.DmsFields.DmsDataControl = Nothing
        Me.DmsFields.Location = New System.Drawing.Point(763, 291)
        Me.DmsFields.Name = "DmsFields"
        Me.DmsFields.NoRefresh = False
        Me.DmsFields.Size = New System.Drawing.Size(129, 171)
        Me.DmsFields.TabIndex = 64
        Me.DmsFields.TableStyle = DorleVo.DmsTable.Style.NoHeader
        '
        'frmBumperSettings
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(909, 568)
        Me.Controls.Add(Me.DmsFields)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.DmsAccountList2)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.DmsTextBox20)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.DmsTextBox19)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.DmsTextBox18)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmBumperSettings.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmBumperSettings"
        Me.Text = "Bumper Settings"
        Me.Controls.SetChildIndex(Me.LabelControl7, 0)
        Me.Controls.SetChildIndex(Me.LabelControl8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox18, 0)
        Me.Controls.SetChildIndex(Me.LabelControl13, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox19, 0)
        Me.Controls.SetChildIndex(Me.LabelControl14, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox20, 0)
        Me.Controls.SetChildIndex(Me.LabelControl15, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList1, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList2, 0)
        Me.Controls.SetChildIndex(Me.SimpleButton3, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsFields, 0)
        Me.HtmlEditor.Toolbar1.ResumeLayout(False)
        Me.HtmlEditor.Toolbar1.PerformLayout()
        Me.HtmlEditor.Toolbar2.ResumeLayout(False)
        Me.HtmlEditor.Toolbar2.PerformLayout()
        Me.HtmlEditor.ResumeLayout(False)
        Me.HtmlEditor.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsAccountList2 As DorleVo.DmsAccountList
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents addfield As ToolStripButton
    Friend WithEvents Fields As ToolStripComboBox
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents HtmlEditor As SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveTemplateButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DmsFields As DorleVo.DmsTable
    Friend WithEvents TemplateComboBox As ComboBox
End Class
