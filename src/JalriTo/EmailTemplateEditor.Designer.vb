Imports DevExpress.XtraLayout.Utils
Imports SpiceLogic.HtmlEditorControl
Imports SpiceLogic.HtmlEditorControl.Domain.BOs

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmailTemplateEditor
  Inherits TalvoTia.frmDmsBase

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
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
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmailTemplateEditor))
    Dim DictionaryFileInfo1 As SpiceLogic.HtmlEditorControl.Domain.DesignTime.DictionaryFileInfo = New SpiceLogic.HtmlEditorControl.Domain.DesignTime.DictionaryFileInfo()
    Me.subject = New DorleVo.DmsTextBox()
    Me.TestButton = New DorleVo.DmsButton()
    Me.EmlTextBox = New System.Windows.Forms.TextBox()
    Me.EMLabel = New DorleVo.DmsLabel()
    Me.Label3 = New DorleVo.DmsLabel()
    Me.CancelButton = New DorleVo.DmsButton()
    Me.SaveButton = New DorleVo.DmsButton()
    Me.miniToolStrip = New System.Windows.Forms.ToolStrip()
    Me.BtnNew = New System.Windows.Forms.ToolStripButton()
    Me.BtnOpen = New System.Windows.Forms.ToolStripButton()
    Me.BtnSave = New System.Windows.Forms.ToolStripButton()
    Me.TlstrpSeparator1 = New System.Windows.Forms.ToolStripSeparator()
    Me.CmbFontName = New SpiceLogic.HtmlEditorControl.FrameworkExtensions.Controls.SpiceFontCombo()
    Me.CmbFontSize = New System.Windows.Forms.ToolStripComboBox()
    Me.TlstrpSeparator2 = New System.Windows.Forms.ToolStripSeparator()
    Me.BtnCut = New System.Windows.Forms.ToolStripButton()
    Me.BtnCopy = New System.Windows.Forms.ToolStripButton()
    Me.BtnPaste = New System.Windows.Forms.ToolStripButton()
    Me.BtnPasteFromMSWord = New System.Windows.Forms.ToolStripButton()
    Me.TlstrpSeparator3 = New System.Windows.Forms.ToolStripSeparator()
    Me.BtnBold = New System.Windows.Forms.ToolStripButton()
    Me.BtnItalic = New System.Windows.Forms.ToolStripButton()
    Me.BtnUnderline = New System.Windows.Forms.ToolStripButton()
    Me.TlstrpSeparator4 = New System.Windows.Forms.ToolStripSeparator()
    Me.BtnFormatReset = New System.Windows.Forms.ToolStripButton()
    Me.BtnFormatUndo = New System.Windows.Forms.ToolStripButton()
    Me.BtnFormatRedo = New System.Windows.Forms.ToolStripButton()
    Me.BtnPrint = New System.Windows.Forms.ToolStripButton()
    Me.BtnSpellCheck = New System.Windows.Forms.ToolStripButton()
    Me.BtnSearch = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
    Me.WinFormHtmlEditor_Toolbar2 = New System.Windows.Forms.ToolStrip()
    Me.BtnImage = New System.Windows.Forms.ToolStripButton()
    Me.CmbTitleInsert = New System.Windows.Forms.ToolStripComboBox()
    Me.BtnHighlightColor = New System.Windows.Forms.ToolStripButton()
    Me.BtnFontColor = New System.Windows.Forms.ToolStripButton()
    Me.TlstrpSeparator5 = New System.Windows.Forms.ToolStripSeparator()
    Me.BtnHyperlink = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
    Me.BtnInsertYouTubeVideo = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
    Me.BtnTable = New System.Windows.Forms.ToolStripButton()
    Me.BtnSymbol = New System.Windows.Forms.ToolStripButton()
    Me.BtnHorizontalRule = New System.Windows.Forms.ToolStripButton()
    Me.TlstrpSeparator6 = New System.Windows.Forms.ToolStripSeparator()
    Me.BtnOrderedList = New System.Windows.Forms.ToolStripButton()
    Me.BtnUnOrderedList = New System.Windows.Forms.ToolStripButton()
    Me.TlstrpSeparator7 = New System.Windows.Forms.ToolStripSeparator()
    Me.BtnAlignLeft = New System.Windows.Forms.ToolStripButton()
    Me.BtnAlignCenter = New System.Windows.Forms.ToolStripButton()
    Me.BtnAlignRight = New System.Windows.Forms.ToolStripButton()
    Me.TlstrpSeparator8 = New System.Windows.Forms.ToolStripSeparator()
    Me.BtnOutdent = New System.Windows.Forms.ToolStripButton()
    Me.BtnIndent = New System.Windows.Forms.ToolStripButton()
    Me.TlstrpSeparator9 = New System.Windows.Forms.ToolStripSeparator()
    Me.BtnStrikeThrough = New System.Windows.Forms.ToolStripButton()
    Me.BtnSuperScript = New System.Windows.Forms.ToolStripButton()
    Me.BtnSubscript = New System.Windows.Forms.ToolStripButton()
    Me.BtnBodyStyle = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
    Me.Fields = New System.Windows.Forms.ToolStripComboBox()
    Me.addfield = New System.Windows.Forms.ToolStripButton()
    Me.WinFormHtmlEditor_ToolbarFooter = New System.Windows.Forms.ToolStrip()
    Me.HtmlEditor = New SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor()
    Me.DmsFields = New DorleVo.DmsTable()
    Me.HtmlEditor.SuspendLayout()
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
    'subject
    '
    Me.subject.Amc = 6
    Me.subject.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.subject.Appearance.Options.UseFont = True
    Me.subject.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.subject.DmsDataControl = Nothing
    Me.subject.IsModified = False
    Me.subject.IsSage = False
    Me.subject.Location = New System.Drawing.Point(53, 12)
    Me.subject.MultiLine = False
    Me.subject.MultiLineSeperator = "ü"
    Me.subject.Name = "subject"
    Me.subject.Password = False
    Me.subject.RecordName = "EmailTemplate"
    Me.subject.SelectionStart = 0
    Me.subject.Size = New System.Drawing.Size(494, 24)
    Me.subject.Svmc = 0
    Me.subject.TabIndex = 57
    Me.subject.Type = DorleVo.DmsTextBox.DataType.Text
    Me.subject.Vmc = 1
    '
    'TestButton
    '
    Me.TestButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TestButton.Appearance.Options.UseFont = True
    Me.TestButton.DefaultButton = False
    Me.TestButton.DmsDataControl = Nothing
    Me.TestButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.TestButton.Location = New System.Drawing.Point(912, 14)
    Me.TestButton.Name = "TestButton"
    Me.TestButton.Size = New System.Drawing.Size(78, 23)
    Me.TestButton.TabIndex = 56
    Me.TestButton.Text = "Test Template"
    Me.TestButton.UseVisualStyleBackColor = False
    '
    'EmlTextBox
    '
    Me.EmlTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EmlTextBox.Location = New System.Drawing.Point(664, 15)
    Me.EmlTextBox.Name = "EmlTextBox"
    Me.EmlTextBox.Size = New System.Drawing.Size(215, 22)
    Me.EmlTextBox.TabIndex = 54
    '
    'EMLabel
    '
    Me.EMLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.EMLabel.ImageAlign = Nothing
    Me.EMLabel.Location = New System.Drawing.Point(561, 19)
    Me.EMLabel.Name = "EMLabel"
    Me.EMLabel.Size = New System.Drawing.Size(90, 13)
    Me.EMLabel.TabIndex = 53
    Me.EMLabel.Text = "Test Email Address"
    Me.EMLabel.TextAlign = Nothing
    '
    'Label3
    '
    Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label3.ImageAlign = Nothing
    Me.Label3.Location = New System.Drawing.Point(4, 15)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(36, 13)
    Me.Label3.TabIndex = 52
    Me.Label3.Text = "Subject"
    Me.Label3.TextAlign = Nothing
    '
    'CancelButton
    '
    Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.CancelButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CancelButton.Appearance.Options.UseFont = True
    Me.CancelButton.DefaultButton = False
    Me.CancelButton.DmsDataControl = Nothing
    Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.CancelButton.Location = New System.Drawing.Point(810, 415)
    Me.CancelButton.Name = "CancelButton"
    Me.CancelButton.Size = New System.Drawing.Size(55, 23)
    Me.CancelButton.TabIndex = 59
    Me.CancelButton.Text = "Cancel"
    Me.CancelButton.UseVisualStyleBackColor = False
    '
    'SaveButton
    '
    Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.SaveButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SaveButton.Appearance.Options.UseFont = True
    Me.SaveButton.DefaultButton = False
    Me.SaveButton.DmsDataControl = Nothing
    Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.SaveButton.Location = New System.Drawing.Point(935, 414)
    Me.SaveButton.Name = "SaveButton"
    Me.SaveButton.Size = New System.Drawing.Size(55, 23)
    Me.SaveButton.TabIndex = 58
    Me.SaveButton.Text = "Save"
    Me.SaveButton.UseVisualStyleBackColor = False
    '
    'miniToolStrip
    '
    Me.miniToolStrip.AccessibleName = "New item selection"
    Me.miniToolStrip.AccessibleRole = System.Windows.Forms.AccessibleRole.ButtonDropDown
    Me.miniToolStrip.AutoSize = False
    Me.miniToolStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer))
    Me.miniToolStrip.CanOverflow = False
    Me.miniToolStrip.Dock = System.Windows.Forms.DockStyle.None
    Me.miniToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
    Me.miniToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
    Me.miniToolStrip.Location = New System.Drawing.Point(626, 5)
    Me.miniToolStrip.Name = "miniToolStrip"
    Me.miniToolStrip.Size = New System.Drawing.Size(776, 29)
    Me.miniToolStrip.TabIndex = 0
    '
    'BtnNew
    '
    Me.BtnNew.AccessibleName = "_factoryBtnNew"
    Me.BtnNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnNew.Image = CType(resources.GetObject("BtnNew.Image"), System.Drawing.Image)
    Me.BtnNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnNew.Name = "BtnNew"
    Me.BtnNew.Size = New System.Drawing.Size(23, 26)
    Me.BtnNew.Text = "New"
    '
    'BtnOpen
    '
    Me.BtnOpen.AccessibleName = "_factoryBtnOpen"
    Me.BtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnOpen.Image = CType(resources.GetObject("BtnOpen.Image"), System.Drawing.Image)
    Me.BtnOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnOpen.Name = "BtnOpen"
    Me.BtnOpen.Size = New System.Drawing.Size(23, 26)
    Me.BtnOpen.Text = "Open"
    '
    'BtnSave
    '
    Me.BtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnSave.Image = CType(resources.GetObject("BtnSave.Image"), System.Drawing.Image)
    Me.BtnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnSave.Name = "BtnSave"
    Me.BtnSave.Size = New System.Drawing.Size(23, 26)
    Me.BtnSave.Text = "Save"
    '
    'TlstrpSeparator1
    '
    Me.TlstrpSeparator1.Name = "TlstrpSeparator1"
    Me.TlstrpSeparator1.Size = New System.Drawing.Size(6, 29)
    '
    'CmbFontName
    '
    Me.CmbFontName.AddSystemFonts = True
    Me.CmbFontName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.CmbFontName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    Me.CmbFontName.MaxDropDownItems = 17
    Me.CmbFontName.Name = "CmbFontName"
    Me.CmbFontName.Size = New System.Drawing.Size(125, 29)
    '
    'CmbFontSize
    '
    Me.CmbFontSize.Name = "CmbFontSize"
    Me.CmbFontSize.Size = New System.Drawing.Size(75, 29)
    '
    'TlstrpSeparator2
    '
    Me.TlstrpSeparator2.Name = "TlstrpSeparator2"
    Me.TlstrpSeparator2.Size = New System.Drawing.Size(6, 29)
    '
    'BtnCut
    '
    Me.BtnCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnCut.Image = CType(resources.GetObject("BtnCut.Image"), System.Drawing.Image)
    Me.BtnCut.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnCut.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnCut.Name = "BtnCut"
    Me.BtnCut.Size = New System.Drawing.Size(23, 26)
    Me.BtnCut.Text = "Cut"
    '
    'BtnCopy
    '
    Me.BtnCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnCopy.Image = CType(resources.GetObject("BtnCopy.Image"), System.Drawing.Image)
    Me.BtnCopy.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnCopy.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnCopy.Name = "BtnCopy"
    Me.BtnCopy.Size = New System.Drawing.Size(23, 26)
    Me.BtnCopy.Text = "Copy"
    '
    'BtnPaste
    '
    Me.BtnPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnPaste.Image = CType(resources.GetObject("BtnPaste.Image"), System.Drawing.Image)
    Me.BtnPaste.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnPaste.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnPaste.Name = "BtnPaste"
    Me.BtnPaste.Size = New System.Drawing.Size(23, 26)
    Me.BtnPaste.Text = "Paste"
    '
    'BtnPasteFromMSWord
    '
    Me.BtnPasteFromMSWord.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnPasteFromMSWord.Image = CType(resources.GetObject("BtnPasteFromMSWord.Image"), System.Drawing.Image)
    Me.BtnPasteFromMSWord.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnPasteFromMSWord.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnPasteFromMSWord.Name = "BtnPasteFromMSWord"
    Me.BtnPasteFromMSWord.Size = New System.Drawing.Size(23, 26)
    Me.BtnPasteFromMSWord.Text = "Paste the Content that you Copied from MS Word"
    '
    'TlstrpSeparator3
    '
    Me.TlstrpSeparator3.Name = "TlstrpSeparator3"
    Me.TlstrpSeparator3.Size = New System.Drawing.Size(6, 29)
    '
    'BtnBold
    '
    Me.BtnBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnBold.Image = CType(resources.GetObject("BtnBold.Image"), System.Drawing.Image)
    Me.BtnBold.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnBold.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnBold.Name = "BtnBold"
    Me.BtnBold.Size = New System.Drawing.Size(23, 26)
    Me.BtnBold.Text = "Bold"
    '
    'BtnItalic
    '
    Me.BtnItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnItalic.Image = CType(resources.GetObject("BtnItalic.Image"), System.Drawing.Image)
    Me.BtnItalic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnItalic.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnItalic.Name = "BtnItalic"
    Me.BtnItalic.Size = New System.Drawing.Size(23, 26)
    Me.BtnItalic.Text = "Italic"
    '
    'BtnUnderline
    '
    Me.BtnUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnUnderline.Image = CType(resources.GetObject("BtnUnderline.Image"), System.Drawing.Image)
    Me.BtnUnderline.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnUnderline.Name = "BtnUnderline"
    Me.BtnUnderline.Size = New System.Drawing.Size(23, 26)
    Me.BtnUnderline.Text = "Underline"
    '
    'TlstrpSeparator4
    '
    Me.TlstrpSeparator4.Name = "TlstrpSeparator4"
    Me.TlstrpSeparator4.Size = New System.Drawing.Size(6, 29)
    '
    'BtnFormatReset
    '
    Me.BtnFormatReset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnFormatReset.Image = CType(resources.GetObject("BtnFormatReset.Image"), System.Drawing.Image)
    Me.BtnFormatReset.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnFormatReset.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnFormatReset.Name = "BtnFormatReset"
    Me.BtnFormatReset.Size = New System.Drawing.Size(34, 26)
    Me.BtnFormatReset.Text = "Remove Format"
    '
    'BtnFormatUndo
    '
    Me.BtnFormatUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnFormatUndo.Image = CType(resources.GetObject("BtnFormatUndo.Image"), System.Drawing.Image)
    Me.BtnFormatUndo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnFormatUndo.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnFormatUndo.Name = "BtnFormatUndo"
    Me.BtnFormatUndo.Size = New System.Drawing.Size(23, 26)
    Me.BtnFormatUndo.Text = "Undo"
    '
    'BtnFormatRedo
    '
    Me.BtnFormatRedo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnFormatRedo.Image = CType(resources.GetObject("BtnFormatRedo.Image"), System.Drawing.Image)
    Me.BtnFormatRedo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnFormatRedo.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnFormatRedo.Name = "BtnFormatRedo"
    Me.BtnFormatRedo.Size = New System.Drawing.Size(23, 26)
    Me.BtnFormatRedo.Text = "Redo"
    '
    'BtnPrint
    '
    Me.BtnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnPrint.Image = CType(resources.GetObject("BtnPrint.Image"), System.Drawing.Image)
    Me.BtnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnPrint.Name = "BtnPrint"
    Me.BtnPrint.Size = New System.Drawing.Size(23, 26)
    Me.BtnPrint.Text = "Print"
    '
    'BtnSpellCheck
    '
    Me.BtnSpellCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnSpellCheck.Image = CType(resources.GetObject("BtnSpellCheck.Image"), System.Drawing.Image)
    Me.BtnSpellCheck.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnSpellCheck.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnSpellCheck.Name = "BtnSpellCheck"
    Me.BtnSpellCheck.Size = New System.Drawing.Size(26, 26)
    Me.BtnSpellCheck.Text = "Check Spelling"
    '
    'BtnSearch
    '
    Me.BtnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnSearch.Image = CType(resources.GetObject("BtnSearch.Image"), System.Drawing.Image)
    Me.BtnSearch.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnSearch.Name = "BtnSearch"
    Me.BtnSearch.Size = New System.Drawing.Size(24, 26)
    Me.BtnSearch.Text = "Search"
    '
    'ToolStripSeparator1
    '
    Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
    Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
    '
    'WinFormHtmlEditor_Toolbar2
    '
    Me.WinFormHtmlEditor_Toolbar2.AccessibleName = "New item selection"
    Me.WinFormHtmlEditor_Toolbar2.AccessibleRole = System.Windows.Forms.AccessibleRole.ButtonDropDown
    Me.WinFormHtmlEditor_Toolbar2.AutoSize = False
    Me.WinFormHtmlEditor_Toolbar2.CanOverflow = False
    Me.WinFormHtmlEditor_Toolbar2.Dock = System.Windows.Forms.DockStyle.None
    Me.WinFormHtmlEditor_Toolbar2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
    Me.WinFormHtmlEditor_Toolbar2.Location = New System.Drawing.Point(1, 51)
    Me.WinFormHtmlEditor_Toolbar2.Name = "WinFormHtmlEditor_Toolbar2"
    Me.WinFormHtmlEditor_Toolbar2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.WinFormHtmlEditor_Toolbar2.Size = New System.Drawing.Size(31, 19)
    Me.WinFormHtmlEditor_Toolbar2.TabIndex = 0
    Me.WinFormHtmlEditor_Toolbar2.TabStop = True
    Me.WinFormHtmlEditor_Toolbar2.Visible = False
    '
    'BtnImage
    '
    Me.BtnImage.AccessibleName = "_factoryBtnImage"
    Me.BtnImage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnImage.Image = CType(resources.GetObject("BtnImage.Image"), System.Drawing.Image)
    Me.BtnImage.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnImage.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnImage.Name = "BtnImage"
    Me.BtnImage.Size = New System.Drawing.Size(23, 26)
    Me.BtnImage.Text = "Image"
    '
    'CmbTitleInsert
    '
    Me.CmbTitleInsert.FlatStyle = System.Windows.Forms.FlatStyle.Standard
    Me.CmbTitleInsert.Name = "CmbTitleInsert"
    Me.CmbTitleInsert.Size = New System.Drawing.Size(100, 29)
    '
    'BtnHighlightColor
    '
    Me.BtnHighlightColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnHighlightColor.Image = CType(resources.GetObject("BtnHighlightColor.Image"), System.Drawing.Image)
    Me.BtnHighlightColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnHighlightColor.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnHighlightColor.Name = "BtnHighlightColor"
    Me.BtnHighlightColor.Size = New System.Drawing.Size(27, 26)
    Me.BtnHighlightColor.Text = "Apply Highlight Color"
    '
    'BtnFontColor
    '
    Me.BtnFontColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnFontColor.Image = CType(resources.GetObject("BtnFontColor.Image"), System.Drawing.Image)
    Me.BtnFontColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnFontColor.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnFontColor.Name = "BtnFontColor"
    Me.BtnFontColor.Size = New System.Drawing.Size(23, 26)
    Me.BtnFontColor.Text = "Apply Font Color"
    '
    'TlstrpSeparator5
    '
    Me.TlstrpSeparator5.Name = "TlstrpSeparator5"
    Me.TlstrpSeparator5.Size = New System.Drawing.Size(6, 29)
    '
    'BtnHyperlink
    '
    Me.BtnHyperlink.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnHyperlink.Image = CType(resources.GetObject("BtnHyperlink.Image"), System.Drawing.Image)
    Me.BtnHyperlink.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnHyperlink.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnHyperlink.Name = "BtnHyperlink"
    Me.BtnHyperlink.Size = New System.Drawing.Size(23, 26)
    Me.BtnHyperlink.Text = "Hyperlink"
    '
    'ToolStripButton1
    '
    Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
    Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolStripButton1.Name = "ToolStripButton1"
    Me.ToolStripButton1.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton1.Text = "ToolStripButton1"
    Me.ToolStripButton1.ToolTipText = "Insert URL"
    '
    'BtnInsertYouTubeVideo
    '
    Me.BtnInsertYouTubeVideo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnInsertYouTubeVideo.Image = CType(resources.GetObject("BtnInsertYouTubeVideo.Image"), System.Drawing.Image)
    Me.BtnInsertYouTubeVideo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnInsertYouTubeVideo.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnInsertYouTubeVideo.Name = "BtnInsertYouTubeVideo"
    Me.BtnInsertYouTubeVideo.Size = New System.Drawing.Size(23, 26)
    Me.BtnInsertYouTubeVideo.Text = "Insert YouTube Video"
    '
    'ToolStripButton2
    '
    Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
    Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolStripButton2.Name = "ToolStripButton2"
    Me.ToolStripButton2.Size = New System.Drawing.Size(24, 24)
    Me.ToolStripButton2.Text = "ToolStripButton2"
    Me.ToolStripButton2.ToolTipText = "Insert Picture"
    '
    'BtnTable
    '
    Me.BtnTable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnTable.Image = CType(resources.GetObject("BtnTable.Image"), System.Drawing.Image)
    Me.BtnTable.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnTable.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnTable.Name = "BtnTable"
    Me.BtnTable.Size = New System.Drawing.Size(24, 26)
    Me.BtnTable.Text = "Table"
    '
    'BtnSymbol
    '
    Me.BtnSymbol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnSymbol.Image = CType(resources.GetObject("BtnSymbol.Image"), System.Drawing.Image)
    Me.BtnSymbol.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnSymbol.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnSymbol.Name = "BtnSymbol"
    Me.BtnSymbol.Size = New System.Drawing.Size(23, 26)
    Me.BtnSymbol.Text = "Insert Symbols"
    '
    'BtnHorizontalRule
    '
    Me.BtnHorizontalRule.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnHorizontalRule.Image = CType(resources.GetObject("BtnHorizontalRule.Image"), System.Drawing.Image)
    Me.BtnHorizontalRule.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnHorizontalRule.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnHorizontalRule.Name = "BtnHorizontalRule"
    Me.BtnHorizontalRule.Size = New System.Drawing.Size(24, 26)
    Me.BtnHorizontalRule.Text = "Insert Horizontal Rule"
    '
    'TlstrpSeparator6
    '
    Me.TlstrpSeparator6.Name = "TlstrpSeparator6"
    Me.TlstrpSeparator6.Size = New System.Drawing.Size(6, 29)
    '
    'BtnOrderedList
    '
    Me.BtnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnOrderedList.Image = CType(resources.GetObject("BtnOrderedList.Image"), System.Drawing.Image)
    Me.BtnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnOrderedList.Name = "BtnOrderedList"
    Me.BtnOrderedList.Size = New System.Drawing.Size(24, 26)
    Me.BtnOrderedList.Text = "Numbered List"
    '
    'BtnUnOrderedList
    '
    Me.BtnUnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnUnOrderedList.Image = CType(resources.GetObject("BtnUnOrderedList.Image"), System.Drawing.Image)
    Me.BtnUnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnUnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnUnOrderedList.Name = "BtnUnOrderedList"
    Me.BtnUnOrderedList.Size = New System.Drawing.Size(24, 26)
    Me.BtnUnOrderedList.Text = "Bullet List"
    '
    'TlstrpSeparator7
    '
    Me.TlstrpSeparator7.Name = "TlstrpSeparator7"
    Me.TlstrpSeparator7.Size = New System.Drawing.Size(6, 29)
    '
    'BtnAlignLeft
    '
    Me.BtnAlignLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnAlignLeft.Image = CType(resources.GetObject("BtnAlignLeft.Image"), System.Drawing.Image)
    Me.BtnAlignLeft.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnAlignLeft.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnAlignLeft.Name = "BtnAlignLeft"
    Me.BtnAlignLeft.Size = New System.Drawing.Size(26, 26)
    Me.BtnAlignLeft.Text = "Align Left"
    '
    'BtnAlignCenter
    '
    Me.BtnAlignCenter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnAlignCenter.Image = CType(resources.GetObject("BtnAlignCenter.Image"), System.Drawing.Image)
    Me.BtnAlignCenter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnAlignCenter.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnAlignCenter.Name = "BtnAlignCenter"
    Me.BtnAlignCenter.Size = New System.Drawing.Size(26, 26)
    Me.BtnAlignCenter.Text = "Align Centre"
    '
    'BtnAlignRight
    '
    Me.BtnAlignRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnAlignRight.Image = CType(resources.GetObject("BtnAlignRight.Image"), System.Drawing.Image)
    Me.BtnAlignRight.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnAlignRight.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnAlignRight.Name = "BtnAlignRight"
    Me.BtnAlignRight.Size = New System.Drawing.Size(26, 26)
    Me.BtnAlignRight.Text = "Align Right"
    '
    'TlstrpSeparator8
    '
    Me.TlstrpSeparator8.Name = "TlstrpSeparator8"
    Me.TlstrpSeparator8.Size = New System.Drawing.Size(6, 29)
    '
    'BtnOutdent
    '
    Me.BtnOutdent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnOutdent.Image = CType(resources.GetObject("BtnOutdent.Image"), System.Drawing.Image)
    Me.BtnOutdent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnOutdent.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnOutdent.Name = "BtnOutdent"
    Me.BtnOutdent.Size = New System.Drawing.Size(27, 26)
    Me.BtnOutdent.Text = "Outdent"
    '
    'BtnIndent
    '
    Me.BtnIndent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnIndent.Image = CType(resources.GetObject("BtnIndent.Image"), System.Drawing.Image)
    Me.BtnIndent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnIndent.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnIndent.Name = "BtnIndent"
    Me.BtnIndent.Size = New System.Drawing.Size(27, 26)
    Me.BtnIndent.Text = "Indent"
    '
    'TlstrpSeparator9
    '
    Me.TlstrpSeparator9.Name = "TlstrpSeparator9"
    Me.TlstrpSeparator9.Size = New System.Drawing.Size(6, 29)
    '
    'BtnStrikeThrough
    '
    Me.BtnStrikeThrough.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnStrikeThrough.Image = CType(resources.GetObject("BtnStrikeThrough.Image"), System.Drawing.Image)
    Me.BtnStrikeThrough.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnStrikeThrough.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnStrikeThrough.Name = "BtnStrikeThrough"
    Me.BtnStrikeThrough.Size = New System.Drawing.Size(24, 26)
    Me.BtnStrikeThrough.Text = "Strike Thru"
    '
    'BtnSuperScript
    '
    Me.BtnSuperScript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnSuperScript.Image = CType(resources.GetObject("BtnSuperScript.Image"), System.Drawing.Image)
    Me.BtnSuperScript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnSuperScript.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnSuperScript.Name = "BtnSuperScript"
    Me.BtnSuperScript.Size = New System.Drawing.Size(27, 26)
    Me.BtnSuperScript.Text = "Superscript"
    '
    'BtnSubscript
    '
    Me.BtnSubscript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnSubscript.Image = CType(resources.GetObject("BtnSubscript.Image"), System.Drawing.Image)
    Me.BtnSubscript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnSubscript.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnSubscript.Name = "BtnSubscript"
    Me.BtnSubscript.Size = New System.Drawing.Size(27, 26)
    Me.BtnSubscript.Text = "Subscript"
    '
    'BtnBodyStyle
    '
    Me.BtnBodyStyle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.BtnBodyStyle.Image = CType(resources.GetObject("BtnBodyStyle.Image"), System.Drawing.Image)
    Me.BtnBodyStyle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.BtnBodyStyle.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.BtnBodyStyle.Name = "BtnBodyStyle"
    Me.BtnBodyStyle.Size = New System.Drawing.Size(27, 26)
    Me.BtnBodyStyle.Text = "Document Style "
    '
    'ToolStripSeparator2
    '
    Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
    Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
    '
    'Fields
    '
    Me.Fields.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.Fields.Name = "Fields"
    Me.Fields.Size = New System.Drawing.Size(121, 27)
    Me.Fields.Visible = False
    '
    'addfield
    '
    Me.addfield.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.addfield.Image = CType(resources.GetObject("addfield.Image"), System.Drawing.Image)
    Me.addfield.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.addfield.Name = "addfield"
    Me.addfield.Size = New System.Drawing.Size(61, 24)
    Me.addfield.Text = "Add Field"
    Me.addfield.Visible = False
    '
    'WinFormHtmlEditor_ToolbarFooter
    '
    Me.WinFormHtmlEditor_ToolbarFooter.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.WinFormHtmlEditor_ToolbarFooter.ImageScalingSize = New System.Drawing.Size(20, 20)
    Me.WinFormHtmlEditor_ToolbarFooter.Location = New System.Drawing.Point(0, 543)
    Me.WinFormHtmlEditor_ToolbarFooter.Name = "WinFormHtmlEditor_ToolbarFooter"
    Me.WinFormHtmlEditor_ToolbarFooter.Size = New System.Drawing.Size(1089, 27)
    Me.WinFormHtmlEditor_ToolbarFooter.TabIndex = 7
    Me.WinFormHtmlEditor_ToolbarFooter.Visible = False
    '
    'HtmlEditor
    '
    Me.HtmlEditor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
    Me.HtmlEditor.BtnAlignLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnAlignLeft.Image = CType(resources.GetObject("HtmlEditor.BtnAlignLeft.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnAlignLeft.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnAlignLeft.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnAlignLeft.Name = "_factoryBtnAlignLeft"
    Me.HtmlEditor.BtnAlignLeft.Size = New System.Drawing.Size(26, 26)
    Me.HtmlEditor.BtnAlignLeft.Text = "Align Left"
    Me.HtmlEditor.BtnAlignRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnAlignRight.Image = CType(resources.GetObject("HtmlEditor.BtnAlignRight.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnAlignRight.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnAlignRight.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnAlignRight.Name = "_factoryBtnAlignRight"
    Me.HtmlEditor.BtnAlignRight.Size = New System.Drawing.Size(26, 26)
    Me.HtmlEditor.BtnAlignRight.Text = "Align Right"
    Me.HtmlEditor.BtnBodyStyle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnBodyStyle.Image = CType(resources.GetObject("HtmlEditor.BtnBodyStyle.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnBodyStyle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnBodyStyle.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnBodyStyle.Name = "_factoryBtnBodyStyle"
    Me.HtmlEditor.BtnBodyStyle.Size = New System.Drawing.Size(27, 26)
    Me.HtmlEditor.BtnBodyStyle.Text = "Document Style "
    Me.HtmlEditor.BtnBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnBold.Image = CType(resources.GetObject("HtmlEditor.BtnBold.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnBold.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnBold.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnBold.Name = "_factoryBtnBold"
    Me.HtmlEditor.BtnBold.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnBold.Text = "Bold"
    Me.HtmlEditor.BtnCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnCopy.Image = CType(resources.GetObject("HtmlEditor.BtnCopy.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnCopy.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnCopy.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnCopy.Name = "_factoryBtnCopy"
    Me.HtmlEditor.BtnCopy.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnCopy.Text = "Copy"
    Me.HtmlEditor.BtnCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnCut.Image = CType(resources.GetObject("HtmlEditor.BtnCut.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnCut.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnCut.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnCut.Name = "_factoryBtnCut"
    Me.HtmlEditor.BtnCut.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnCut.Text = "Cut"
    Me.HtmlEditor.BtnFontColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnFontColor.Image = CType(resources.GetObject("HtmlEditor.BtnFontColor.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnFontColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnFontColor.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnFontColor.Name = "_factoryBtnFontColor"
    Me.HtmlEditor.BtnFontColor.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnFontColor.Text = "Apply Font Color"
    Me.HtmlEditor.BtnFormatRedo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnFormatRedo.Image = CType(resources.GetObject("HtmlEditor.BtnFormatRedo.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnFormatRedo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnFormatRedo.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnFormatRedo.Name = "_factoryBtnRedo"
    Me.HtmlEditor.BtnFormatRedo.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnFormatRedo.Text = "Redo"
    Me.HtmlEditor.BtnFormatReset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnFormatReset.Image = CType(resources.GetObject("HtmlEditor.BtnFormatReset.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnFormatReset.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnFormatReset.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnFormatReset.Name = "_factoryBtnFormatReset"
    Me.HtmlEditor.BtnFormatReset.Size = New System.Drawing.Size(34, 26)
    Me.HtmlEditor.BtnFormatReset.Text = "Remove Format"
    Me.HtmlEditor.BtnFormatUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnFormatUndo.Image = CType(resources.GetObject("HtmlEditor.BtnFormatUndo.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnFormatUndo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnFormatUndo.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnFormatUndo.Name = "_factoryBtnUndo"
    Me.HtmlEditor.BtnFormatUndo.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnFormatUndo.Text = "Undo"
    Me.HtmlEditor.BtnHighlightColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnHighlightColor.Image = CType(resources.GetObject("HtmlEditor.BtnHighlightColor.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnHighlightColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnHighlightColor.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnHighlightColor.Name = "_factoryBtnHighlightColor"
    Me.HtmlEditor.BtnHighlightColor.Size = New System.Drawing.Size(27, 26)
    Me.HtmlEditor.BtnHighlightColor.Text = "Apply Highlight Color"
    Me.HtmlEditor.BtnHorizontalRule.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnHorizontalRule.Image = CType(resources.GetObject("HtmlEditor.BtnHorizontalRule.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnHorizontalRule.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnHorizontalRule.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnHorizontalRule.Name = "_factoryBtnHorizontalRule"
    Me.HtmlEditor.BtnHorizontalRule.Size = New System.Drawing.Size(24, 26)
    Me.HtmlEditor.BtnHorizontalRule.Text = "Insert Horizontal Rule"
    Me.HtmlEditor.BtnHyperlink.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnHyperlink.Image = CType(resources.GetObject("HtmlEditor.BtnHyperlink.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnHyperlink.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnHyperlink.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnHyperlink.Name = "_factoryBtnHyperlink"
    Me.HtmlEditor.BtnHyperlink.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnHyperlink.Text = "Hyperlink"
    Me.HtmlEditor.BtnImage.AccessibleName = "_factoryBtnImage"
    Me.HtmlEditor.BtnImage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnImage.Image = CType(resources.GetObject("HtmlEditor.BtnImage.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnImage.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnImage.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnImage.Name = "_factoryBtnImage"
    Me.HtmlEditor.BtnImage.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnImage.Text = "Image"
    Me.HtmlEditor.BtnIndent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnIndent.Image = CType(resources.GetObject("HtmlEditor.BtnIndent.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnIndent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnIndent.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnIndent.Name = "_factoryBtnIndent"
    Me.HtmlEditor.BtnIndent.Size = New System.Drawing.Size(27, 26)
    Me.HtmlEditor.BtnIndent.Text = "Indent"
    Me.HtmlEditor.BtnInsertYouTubeVideo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnInsertYouTubeVideo.Image = CType(resources.GetObject("HtmlEditor.BtnInsertYouTubeVideo.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnInsertYouTubeVideo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnInsertYouTubeVideo.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnInsertYouTubeVideo.Name = "_factoryBtnInsertYouTubeVideo"
    Me.HtmlEditor.BtnInsertYouTubeVideo.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnInsertYouTubeVideo.Text = "Insert YouTube Video"
    Me.HtmlEditor.BtnItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnItalic.Image = CType(resources.GetObject("HtmlEditor.BtnItalic.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnItalic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnItalic.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnItalic.Name = "_factoryBtnItalic"
    Me.HtmlEditor.BtnItalic.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnItalic.Text = "Italic"
    Me.HtmlEditor.BtnNew.AccessibleName = "_factoryBtnNew"
    Me.HtmlEditor.BtnNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnNew.Image = CType(resources.GetObject("HtmlEditor.BtnNew.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnNew.Name = "_factoryBtnNew"
    Me.HtmlEditor.BtnNew.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnNew.Text = "New"
    Me.HtmlEditor.BtnOpen.AccessibleName = "_factoryBtnOpen"
    Me.HtmlEditor.BtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnOpen.Image = CType(resources.GetObject("HtmlEditor.BtnOpen.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnOpen.Name = "_factoryBtnOpen"
    Me.HtmlEditor.BtnOpen.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnOpen.Text = "Open"
    Me.HtmlEditor.BtnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnOrderedList.Image = CType(resources.GetObject("HtmlEditor.BtnOrderedList.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnOrderedList.Name = "_factoryBtnOrderedList"
    Me.HtmlEditor.BtnOrderedList.Size = New System.Drawing.Size(24, 26)
    Me.HtmlEditor.BtnOrderedList.Text = "Numbered List"
    Me.HtmlEditor.BtnOutdent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnOutdent.Image = CType(resources.GetObject("HtmlEditor.BtnOutdent.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnOutdent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnOutdent.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnOutdent.Name = "_factoryBtnOutdent"
    Me.HtmlEditor.BtnOutdent.Size = New System.Drawing.Size(27, 26)
    Me.HtmlEditor.BtnOutdent.Text = "Outdent"
    Me.HtmlEditor.BtnPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnPaste.Image = CType(resources.GetObject("HtmlEditor.BtnPaste.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnPaste.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnPaste.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnPaste.Name = "_factoryBtnPaste"
    Me.HtmlEditor.BtnPaste.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnPaste.Text = "Paste"
    Me.HtmlEditor.BtnPasteFromMSWord.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnPasteFromMSWord.Image = CType(resources.GetObject("HtmlEditor.BtnPasteFromMSWord.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnPasteFromMSWord.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnPasteFromMSWord.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnPasteFromMSWord.Name = "_factoryBtnPasteFromMSWord"
    Me.HtmlEditor.BtnPasteFromMSWord.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnPasteFromMSWord.Text = "Paste the Content that you Copied from MS Word"
    Me.HtmlEditor.BtnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnPrint.Image = CType(resources.GetObject("HtmlEditor.BtnPrint.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnPrint.Name = "_factoryBtnPrint"
    Me.HtmlEditor.BtnPrint.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnPrint.Text = "Print"
    Me.HtmlEditor.BtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnSave.Image = CType(resources.GetObject("HtmlEditor.BtnSave.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnSave.Name = "_factoryBtnSave"
    Me.HtmlEditor.BtnSave.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnSave.Text = "Save"
    Me.HtmlEditor.BtnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnSearch.Image = CType(resources.GetObject("HtmlEditor.BtnSearch.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnSearch.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnSearch.Name = "_factoryBtnSearch"
    Me.HtmlEditor.BtnSearch.Size = New System.Drawing.Size(24, 26)
    Me.HtmlEditor.BtnSearch.Text = "Search"
    Me.HtmlEditor.BtnSpellCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnSpellCheck.Image = CType(resources.GetObject("HtmlEditor.BtnSpellCheck.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnSpellCheck.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnSpellCheck.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnSpellCheck.Name = "_factoryBtnSpellCheck"
    Me.HtmlEditor.BtnSpellCheck.Size = New System.Drawing.Size(26, 26)
    Me.HtmlEditor.BtnSpellCheck.Text = "Check Spelling"
    Me.HtmlEditor.BtnStrikeThrough.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnStrikeThrough.Image = CType(resources.GetObject("HtmlEditor.BtnStrikeThrough.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnStrikeThrough.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnStrikeThrough.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnStrikeThrough.Name = "_factoryBtnStrikeThrough"
    Me.HtmlEditor.BtnStrikeThrough.Size = New System.Drawing.Size(24, 26)
    Me.HtmlEditor.BtnStrikeThrough.Text = "Strike Thru"
    Me.HtmlEditor.BtnSubscript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnSubscript.Image = CType(resources.GetObject("HtmlEditor.BtnSubscript.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnSubscript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnSubscript.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnSubscript.Name = "_factoryBtnSubscript"
    Me.HtmlEditor.BtnSubscript.Size = New System.Drawing.Size(27, 26)
    Me.HtmlEditor.BtnSubscript.Text = "Subscript"
    Me.HtmlEditor.BtnSuperScript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnSuperScript.Image = CType(resources.GetObject("HtmlEditor.BtnSuperScript.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnSuperScript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnSuperScript.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnSuperScript.Name = "_factoryBtnSuperScript"
    Me.HtmlEditor.BtnSuperScript.Size = New System.Drawing.Size(27, 26)
    Me.HtmlEditor.BtnSuperScript.Text = "Superscript"
    Me.HtmlEditor.BtnSymbol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnSymbol.Image = CType(resources.GetObject("HtmlEditor.BtnSymbol.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnSymbol.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnSymbol.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnSymbol.Name = "_factoryBtnSymbol"
    Me.HtmlEditor.BtnSymbol.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnSymbol.Text = "Insert Symbols"
    Me.HtmlEditor.BtnTable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnTable.Image = CType(resources.GetObject("HtmlEditor.BtnTable.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnTable.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnTable.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnTable.Name = "_factoryBtnTable"
    Me.HtmlEditor.BtnTable.Size = New System.Drawing.Size(24, 26)
    Me.HtmlEditor.BtnTable.Text = "Table"
    Me.HtmlEditor.BtnUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnUnderline.Image = CType(resources.GetObject("HtmlEditor.BtnUnderline.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnUnderline.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnUnderline.Name = "_factoryBtnUnderline"
    Me.HtmlEditor.BtnUnderline.Size = New System.Drawing.Size(23, 26)
    Me.HtmlEditor.BtnUnderline.Text = "Underline"
    Me.HtmlEditor.BtnUnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.HtmlEditor.BtnUnOrderedList.Image = CType(resources.GetObject("HtmlEditor.BtnUnOrderedList.Image"), System.Drawing.Image)
    Me.HtmlEditor.BtnUnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.HtmlEditor.BtnUnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.HtmlEditor.BtnUnOrderedList.Name = "_factoryBtnUnOrderedList"
    Me.HtmlEditor.BtnUnOrderedList.Size = New System.Drawing.Size(24, 26)
    Me.HtmlEditor.BtnUnOrderedList.Text = "Bullet List"
    Me.HtmlEditor.CmbFontName.AddSystemFonts = True
    Me.HtmlEditor.CmbFontName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.HtmlEditor.CmbFontName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    Me.HtmlEditor.CmbFontName.MaxDropDownItems = 17
    Me.HtmlEditor.CmbFontName.Name = "_factoryCmbFontName"
    Me.HtmlEditor.CmbFontName.Size = New System.Drawing.Size(125, 29)
    Me.HtmlEditor.CmbFontName.Text = "Times New Roman"
    Me.HtmlEditor.CmbFontSize.Name = "_factoryCmbFontSize"
    Me.HtmlEditor.CmbFontSize.Size = New System.Drawing.Size(75, 29)
    Me.HtmlEditor.CmbFontSize.Text = "12pt"
    Me.HtmlEditor.CmbTitleInsert.FlatStyle = System.Windows.Forms.FlatStyle.Standard
    Me.HtmlEditor.CmbTitleInsert.Name = "_factoryCmbTitleInsert"
    Me.HtmlEditor.CmbTitleInsert.Size = New System.Drawing.Size(100, 29)
    Me.HtmlEditor.DocumentHtml = "<!DOCTYPE HTML PUBLIC ""-//W3C//DTD HTML 4.0 Transitional//EN"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<html><head>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<meta content=""text/html; charset=unicode"" http-eq" &
    "uiv=""Content-Type"" />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</head>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<body bgcolor=""#ffffff""></body></html>"
    Me.HtmlEditor.EditorContextMenuStrip = Nothing
    Me.HtmlEditor.HeaderStyleContentElementID = "page_style"
    Me.HtmlEditor.HorizontalScroll = Nothing
    Me.HtmlEditor.Location = New System.Drawing.Point(11, 44)
    Me.HtmlEditor.Margin = New System.Windows.Forms.Padding(4)
    Me.HtmlEditor.Name = "HtmlEditor"
    Me.HtmlEditor.Options.ConvertFileUrlsToLocalPaths = True
    Me.HtmlEditor.Options.CustomDOCTYPE = Nothing
    Me.HtmlEditor.Options.DisableEditorRightClick = True
    Me.HtmlEditor.Options.FooterTagNavigatorFont = Nothing
    Me.HtmlEditor.Options.FooterTagNavigatorTextColor = System.Drawing.Color.Teal
    Me.HtmlEditor.Options.FTPSettingsForRemoteResources.ConnectionMode = UserOptions.FTPSettings.ConnectionModes.PureFTP
    Me.HtmlEditor.Options.FTPSettingsForRemoteResources.Host = Nothing
    Me.HtmlEditor.Options.FTPSettingsForRemoteResources.Password = Nothing
    Me.HtmlEditor.Options.FTPSettingsForRemoteResources.Port = CType(Nothing, Integer?)
    Me.HtmlEditor.Options.FTPSettingsForRemoteResources.RemoteFolderPath = Nothing
    Me.HtmlEditor.Options.FTPSettingsForRemoteResources.Timeout = 4000
    Me.HtmlEditor.Options.FTPSettingsForRemoteResources.UrlOfTheRemoteFolderPath = Nothing
    Me.HtmlEditor.Options.FTPSettingsForRemoteResources.UserName = Nothing
    Me.HtmlEditor.Options.PasteImageFromClipboardBehavior = UserOptions.UserOption.ImageStorage.Embed
    Me.HtmlEditor.Size = New System.Drawing.Size(776, 393)
    Me.HtmlEditor.SpellCheckOptions.CurlyUnderlineImageFilePath = Nothing
    DictionaryFileInfo1.AffixFilePath = Nothing
    DictionaryFileInfo1.DictionaryFilePath = Nothing
    DictionaryFileInfo1.EnableUserDictionary = True
    DictionaryFileInfo1.UserDictionaryFilePath = Nothing
    Me.HtmlEditor.SpellCheckOptions.DictionaryFile = DictionaryFileInfo1
    Me.HtmlEditor.SpellCheckOptions.NHunspellDllFolderPath = Nothing
    Me.HtmlEditor.SpellCheckOptions.WaitAlertMessage = "Searching next messpelled word..... (please wait)"
    Me.HtmlEditor.TabIndex = 48
    Me.HtmlEditor.TlstrpSeparator1.Name = "_toolStripSeparator1"
    Me.HtmlEditor.TlstrpSeparator1.Size = New System.Drawing.Size(6, 29)
    Me.HtmlEditor.TlstrpSeparator2.Name = "_toolStripSeparator2"
    Me.HtmlEditor.TlstrpSeparator2.Size = New System.Drawing.Size(6, 29)
    Me.HtmlEditor.TlstrpSeparator3.Name = "_toolStripSeparator3"
    Me.HtmlEditor.TlstrpSeparator3.Size = New System.Drawing.Size(6, 29)
    Me.HtmlEditor.TlstrpSeparator4.Name = "_toolStripSeparator4"
    Me.HtmlEditor.TlstrpSeparator4.Size = New System.Drawing.Size(6, 29)
    Me.HtmlEditor.TlstrpSeparator5.Name = "_toolStripSeparator5"
    Me.HtmlEditor.TlstrpSeparator5.Size = New System.Drawing.Size(6, 29)
    Me.HtmlEditor.TlstrpSeparator6.Name = "_toolStripSeparator6"
    Me.HtmlEditor.TlstrpSeparator6.Size = New System.Drawing.Size(6, 29)
    Me.HtmlEditor.TlstrpSeparator7.Name = "_toolStripSeparator7"
    Me.HtmlEditor.TlstrpSeparator7.Size = New System.Drawing.Size(6, 29)
    Me.HtmlEditor.TlstrpSeparator8.Name = "_toolStripSeparator8"
    Me.HtmlEditor.TlstrpSeparator8.Size = New System.Drawing.Size(6, 29)
    Me.HtmlEditor.TlstrpSeparator9.Name = "_toolStripSeparator9"
    Me.HtmlEditor.TlstrpSeparator9.Size = New System.Drawing.Size(6, 29)
    Me.HtmlEditor.Toolbar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer))
    Me.HtmlEditor.Toolbar1.ImageScalingSize = New System.Drawing.Size(20, 20)
    Me.HtmlEditor.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1})
    Me.HtmlEditor.Toolbar1.Location = New System.Drawing.Point(0, 0)
    Me.HtmlEditor.Toolbar1.Name = "WinFormHtmlEditor_Toolbar1"
    Me.HtmlEditor.Toolbar1.Size = New System.Drawing.Size(776, 25)
    Me.HtmlEditor.Toolbar1.TabIndex = 0
    Me.HtmlEditor.Toolbar2.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(220, Byte), Integer))
    Me.HtmlEditor.Toolbar2.ImageScalingSize = New System.Drawing.Size(20, 20)
    Me.HtmlEditor.Toolbar2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator2, Me.Fields, Me.addfield})
    Me.HtmlEditor.Toolbar2.Location = New System.Drawing.Point(0, 25)
    Me.HtmlEditor.Toolbar2.Name = "WinFormHtmlEditor_Toolbar2"
    Me.HtmlEditor.Toolbar2.Size = New System.Drawing.Size(776, 27)
    Me.HtmlEditor.Toolbar2.TabIndex = 0
    Me.HtmlEditor.ToolbarContextMenuStrip = Nothing
    Me.HtmlEditor.ToolbarFooter.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.HtmlEditor.ToolbarFooter.ImageScalingSize = New System.Drawing.Size(20, 20)
    Me.HtmlEditor.ToolbarFooter.Location = New System.Drawing.Point(0, 543)
    Me.HtmlEditor.ToolbarFooter.Name = "WinFormHtmlEditor_ToolbarFooter"
    Me.HtmlEditor.ToolbarFooter.Size = New System.Drawing.Size(1089, 27)
    Me.HtmlEditor.ToolbarFooter.TabIndex = 7
    Me.HtmlEditor.ToolbarFooter.Visible = False
    Me.HtmlEditor.VerticalScroll = Nothing
    Me.HtmlEditor.z__ignore = False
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
    Me.DmsFields.Location = New System.Drawing.Point(810, 75)
    Me.DmsFields.Name = "DmsFields"
    Me.DmsFields.NoRefresh = False
    Me.DmsFields.Size = New System.Drawing.Size(180, 258)
    Me.DmsFields.TabIndex = 60
    Me.DmsFields.TableStyle = DorleVo.DmsTable.Style.None
    '
    'EmailTemplateEditor
    '
    Me.Appearance.Options.UseFont = True
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1011, 450)
    Me.Controls.Add(Me.DmsFields)
    Me.Controls.Add(Me.CancelButton)
    Me.Controls.Add(Me.SaveButton)
    Me.Controls.Add(Me.subject)
    Me.Controls.Add(Me.TestButton)
    Me.Controls.Add(Me.EmlTextBox)
    Me.Controls.Add(Me.EMLabel)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.HtmlEditor)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.IconOptions.Icon = CType(resources.GetObject("EmailTemplateEditor.IconOptions.Icon"), System.Drawing.Icon)
    Me.Name = "EmailTemplateEditor"
    Me.Text = "EmailTemplateEditor"
    Me.Controls.SetChildIndex(Me.HtmlEditor, 0)
    Me.Controls.SetChildIndex(Me.Label3, 0)
    Me.Controls.SetChildIndex(Me.EMLabel, 0)
    Me.Controls.SetChildIndex(Me.EmlTextBox, 0)
    Me.Controls.SetChildIndex(Me.TestButton, 0)
    Me.Controls.SetChildIndex(Me.subject, 0)
    Me.Controls.SetChildIndex(Me.SaveButton, 0)
    Me.Controls.SetChildIndex(Me.CancelButton, 0)
    Me.Controls.SetChildIndex(Me.DmsFields, 0)
    Me.Controls.SetChildIndex(Me.StatusBar1, 0)
    Me.HtmlEditor.ResumeLayout(False)
    Me.HtmlEditor.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents subject As DorleVo.DmsTextBox
  Friend WithEvents TestButton As DorleVo.DmsButton
  Friend WithEvents EmlTextBox As Windows.Forms.TextBox
  Friend WithEvents EMLabel As DorleVo.DmsLabel
  Friend WithEvents Label3 As DorleVo.DmsLabel
  Friend WithEvents CancelButton As DorleVo.DmsButton
  Friend WithEvents SaveButton As DorleVo.DmsButton
  Friend WithEvents miniToolStrip As Windows.Forms.ToolStrip
  Friend WithEvents BtnNew As Windows.Forms.ToolStripButton
  Friend WithEvents BtnOpen As Windows.Forms.ToolStripButton
  Friend WithEvents BtnSave As Windows.Forms.ToolStripButton
  Friend WithEvents TlstrpSeparator1 As Windows.Forms.ToolStripSeparator
  Friend WithEvents CmbFontName As FrameworkExtensions.Controls.SpiceFontCombo
  Friend WithEvents CmbFontSize As Windows.Forms.ToolStripComboBox
  Friend WithEvents TlstrpSeparator2 As Windows.Forms.ToolStripSeparator
  Friend WithEvents BtnCut As Windows.Forms.ToolStripButton
  Friend WithEvents BtnCopy As Windows.Forms.ToolStripButton
  Friend WithEvents BtnPaste As Windows.Forms.ToolStripButton
  Friend WithEvents BtnPasteFromMSWord As Windows.Forms.ToolStripButton
  Friend WithEvents TlstrpSeparator3 As Windows.Forms.ToolStripSeparator
  Friend WithEvents BtnBold As Windows.Forms.ToolStripButton
  Friend WithEvents BtnItalic As Windows.Forms.ToolStripButton
  Friend WithEvents BtnUnderline As Windows.Forms.ToolStripButton
  Friend WithEvents TlstrpSeparator4 As Windows.Forms.ToolStripSeparator
  Friend WithEvents BtnFormatReset As Windows.Forms.ToolStripButton
  Friend WithEvents BtnFormatUndo As Windows.Forms.ToolStripButton
  Friend WithEvents BtnFormatRedo As Windows.Forms.ToolStripButton
  Friend WithEvents BtnPrint As Windows.Forms.ToolStripButton
  Friend WithEvents BtnSpellCheck As Windows.Forms.ToolStripButton
  Friend WithEvents BtnSearch As Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator1 As Windows.Forms.ToolStripSeparator
  Friend WithEvents WinFormHtmlEditor_Toolbar2 As Windows.Forms.ToolStrip
  Friend WithEvents BtnImage As Windows.Forms.ToolStripButton
  Friend WithEvents CmbTitleInsert As Windows.Forms.ToolStripComboBox
  Friend WithEvents BtnHighlightColor As Windows.Forms.ToolStripButton
  Friend WithEvents BtnFontColor As Windows.Forms.ToolStripButton
  Friend WithEvents TlstrpSeparator5 As Windows.Forms.ToolStripSeparator
  Friend WithEvents BtnHyperlink As Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripButton1 As Windows.Forms.ToolStripButton
  Friend WithEvents BtnInsertYouTubeVideo As Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripButton2 As Windows.Forms.ToolStripButton
  Friend WithEvents BtnTable As Windows.Forms.ToolStripButton
  Friend WithEvents BtnSymbol As Windows.Forms.ToolStripButton
  Friend WithEvents BtnHorizontalRule As Windows.Forms.ToolStripButton
  Friend WithEvents TlstrpSeparator6 As Windows.Forms.ToolStripSeparator
  Friend WithEvents BtnOrderedList As Windows.Forms.ToolStripButton
  Friend WithEvents BtnUnOrderedList As Windows.Forms.ToolStripButton
  Friend WithEvents TlstrpSeparator7 As Windows.Forms.ToolStripSeparator
  Friend WithEvents BtnAlignLeft As Windows.Forms.ToolStripButton
  Friend WithEvents BtnAlignCenter As Windows.Forms.ToolStripButton
  Friend WithEvents BtnAlignRight As Windows.Forms.ToolStripButton
  Friend WithEvents TlstrpSeparator8 As Windows.Forms.ToolStripSeparator
  Friend WithEvents BtnOutdent As Windows.Forms.ToolStripButton
  Friend WithEvents BtnIndent As Windows.Forms.ToolStripButton
  Friend WithEvents TlstrpSeparator9 As Windows.Forms.ToolStripSeparator
  Friend WithEvents BtnStrikeThrough As Windows.Forms.ToolStripButton
  Friend WithEvents BtnSuperScript As Windows.Forms.ToolStripButton
  Friend WithEvents BtnSubscript As Windows.Forms.ToolStripButton
  Friend WithEvents BtnBodyStyle As Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator2 As Windows.Forms.ToolStripSeparator
  Friend WithEvents Fields As Windows.Forms.ToolStripComboBox
  Friend WithEvents addfield As Windows.Forms.ToolStripButton
  Friend WithEvents WinFormHtmlEditor_ToolbarFooter As Windows.Forms.ToolStrip
  Friend WithEvents HtmlEditor As SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor
  Friend WithEvents DmsFields As DorleVo.DmsTable
End Class
