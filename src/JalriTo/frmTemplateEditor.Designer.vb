<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTemplateEditor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTemplateEditor))
        Dim DictionaryFileInfo1 As SpiceLogic.HtmlEditorControl.Domain.DesignTime.DictionaryFileInfo = New SpiceLogic.HtmlEditorControl.Domain.DesignTime.DictionaryFileInfo()
        Me.subject = New DorleVo.DmsTextBox()
        Me.DmsFields = New DorleVo.DmsTable()
        Me.SendButton = New DorleVo.DmsButton()
        Me.EmlTextBox = New System.Windows.Forms.TextBox()
        Me.EMLabel = New DorleVo.DmsLabel()
        Me.SubjectLabel = New DorleVo.DmsLabel()
        Me.CancelButton = New DorleVo.DmsButton()
        Me.SaveButton = New DorleVo.DmsButton()
        Me.HtmlEditor = New SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Fields = New System.Windows.Forms.ToolStripComboBox()
        Me.addfield = New System.Windows.Forms.ToolStripButton()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.template = New System.Windows.Forms.ComboBox()
        Me.HtmlEditor.Toolbar1.SuspendLayout()
        Me.HtmlEditor.Toolbar2.SuspendLayout()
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
        Me.subject.Amc = CType(6, Short)
        Me.subject.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.subject.Appearance.Options.UseFont = True
        Me.subject.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.subject.DmsDataControl = Nothing
        Me.subject.IsModified = False
        Me.subject.IsSage = False
        Me.subject.Location = New System.Drawing.Point(70, 15)
        Me.subject.MultiLine = False
        Me.subject.MultiLineSeperator = "ü"
        Me.subject.Name = "subject"
        Me.subject.Password = False
        Me.subject.RecordName = "Data"
        Me.subject.SelectionStart = CType(0, Object)
        Me.subject.Size = New System.Drawing.Size(467, 24)
        Me.subject.Svmc = CType(0, Short)
        Me.subject.TabIndex = 60
        Me.subject.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.subject.Vmc = CType(1, Short)
        '
        'DmsFields
        '
        Me.DmsFields.AllowManualSort = False
        Me.DmsFields.AllowMultiSelect = False
        Me.DmsFields.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsFields.Appearance.Options.UseFont = True
        Me.DmsFields.Backcolor = System.Drawing.Color.Empty
        Me.DmsFields.Checked = False
        Me.DmsFields.Cols = 0
        Me.DmsFields.ColumnAutoSize = True
        Me.DmsFields.DmsDataControl = Nothing
        Me.DmsFields.Location = New System.Drawing.Point(950, 101)
        Me.DmsFields.Name = "DmsFields"
        Me.DmsFields.NoRefresh = False
        Me.DmsFields.Size = New System.Drawing.Size(191, 606)
        Me.DmsFields.TabIndex = 59
        Me.DmsFields.TableStyle = DorleVo.DmsTable.Style.DevExpressBlue
        '
        'SendButton
        '
        Me.SendButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendButton.Appearance.Options.UseFont = True
        Me.SendButton.DefaultButton = False
        Me.SendButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SendButton.Location = New System.Drawing.Point(862, 16)
        Me.SendButton.Name = "SendButton"
        Me.SendButton.Size = New System.Drawing.Size(48, 23)
        Me.SendButton.TabIndex = 57
        Me.SendButton.Text = "Send"
        Me.SendButton.UseVisualStyleBackColor = False
        '
        'EmlTextBox
        '
        Me.EmlTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmlTextBox.Location = New System.Drawing.Point(646, 18)
        Me.EmlTextBox.Name = "EmlTextBox"
        Me.EmlTextBox.Size = New System.Drawing.Size(200, 22)
        Me.EmlTextBox.TabIndex = 56
        '
        'EMLabel
        '
        Me.EMLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EMLabel.ImageAlign = Nothing
        Me.EMLabel.Location = New System.Drawing.Point(543, 22)
        Me.EMLabel.Name = "EMLabel"
        Me.EMLabel.Size = New System.Drawing.Size(90, 13)
        Me.EMLabel.TabIndex = 55
        Me.EMLabel.Text = "Test Email Address"
        Me.EMLabel.TextAlign = Nothing
        '
        'SubjectLabel
        '
        Me.SubjectLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SubjectLabel.ImageAlign = Nothing
        Me.SubjectLabel.Location = New System.Drawing.Point(21, 18)
        Me.SubjectLabel.Name = "SubjectLabel"
        Me.SubjectLabel.Size = New System.Drawing.Size(36, 13)
        Me.SubjectLabel.TabIndex = 54
        Me.SubjectLabel.Text = "Subject"
        Me.SubjectLabel.TextAlign = Nothing
        '
        'CancelButton
        '
        Me.CancelButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Appearance.Options.UseFont = True
        Me.CancelButton.DefaultButton = False
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelButton.Location = New System.Drawing.Point(1086, 18)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(55, 23)
        Me.CancelButton.TabIndex = 53
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'SaveButton
        '
        Me.SaveButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Appearance.Options.UseFont = True
        Me.SaveButton.DefaultButton = False
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveButton.Location = New System.Drawing.Point(951, 16)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(55, 23)
        Me.SaveButton.TabIndex = 52
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'HtmlEditor
        '
        Me.HtmlEditor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HtmlEditor.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.HtmlEditor.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.HtmlEditor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.HtmlEditor.BtnAlignCenter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnAlignCenter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnAlignCenter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnAlignCenter.Name = "_factoryBtnAlignCenter"
        Me.HtmlEditor.BtnAlignCenter.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnAlignCenter.Text = "Align Centre"
        Me.HtmlEditor.BtnAlignLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnAlignLeft.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnAlignLeft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnAlignLeft.Name = "_factoryBtnAlignLeft"
        Me.HtmlEditor.BtnAlignLeft.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnAlignLeft.Text = "Align Left"
        Me.HtmlEditor.BtnAlignRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnAlignRight.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnAlignRight.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnAlignRight.Name = "_factoryBtnAlignRight"
        Me.HtmlEditor.BtnAlignRight.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnAlignRight.Text = "Align Right"
        Me.HtmlEditor.BtnBodyStyle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnBodyStyle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnBodyStyle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnBodyStyle.Name = "_factoryBtnBodyStyle"
        Me.HtmlEditor.BtnBodyStyle.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnBodyStyle.Text = "Document Style "
        Me.HtmlEditor.BtnBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnBold.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnBold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnBold.Name = "_factoryBtnBold"
        Me.HtmlEditor.BtnBold.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnBold.Text = "Bold"
        Me.HtmlEditor.BtnCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnCopy.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnCopy.Name = "_factoryBtnCopy"
        Me.HtmlEditor.BtnCopy.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnCopy.Text = "Copy"
        Me.HtmlEditor.BtnCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnCut.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnCut.Name = "_factoryBtnCut"
        Me.HtmlEditor.BtnCut.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnCut.Text = "Cut"
        Me.HtmlEditor.BtnFontColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnFontColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnFontColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnFontColor.Name = "_factoryBtnFontColor"
        Me.HtmlEditor.BtnFontColor.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnFontColor.Text = "Apply Font Color"
        Me.HtmlEditor.BtnFormatRedo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnFormatRedo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnFormatRedo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnFormatRedo.Name = "_factoryBtnRedo"
        Me.HtmlEditor.BtnFormatRedo.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnFormatRedo.Text = "Redo"
        Me.HtmlEditor.BtnFormatReset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnFormatReset.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnFormatReset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnFormatReset.Name = "_factoryBtnFormatReset"
        Me.HtmlEditor.BtnFormatReset.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnFormatReset.Text = "Remove Format"
        Me.HtmlEditor.BtnFormatUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnFormatUndo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnFormatUndo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnFormatUndo.Name = "_factoryBtnUndo"
        Me.HtmlEditor.BtnFormatUndo.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnFormatUndo.Text = "Undo"
        Me.HtmlEditor.BtnHighlightColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnHighlightColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnHighlightColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnHighlightColor.Name = "_factoryBtnHighlightColor"
        Me.HtmlEditor.BtnHighlightColor.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnHighlightColor.Text = "Apply Highlight Color"
        Me.HtmlEditor.BtnHorizontalRule.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnHorizontalRule.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnHorizontalRule.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnHorizontalRule.Name = "_factoryBtnHorizontalRule"
        Me.HtmlEditor.BtnHorizontalRule.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnHorizontalRule.Text = "Insert Horizontal Rule"
        Me.HtmlEditor.BtnHyperlink.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnHyperlink.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnHyperlink.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnHyperlink.Name = "_factoryBtnHyperlink"
        Me.HtmlEditor.BtnHyperlink.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnHyperlink.Text = "Hyperlink"
        Me.HtmlEditor.BtnImage.AccessibleName = "_factoryBtnImage"
        Me.HtmlEditor.BtnImage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnImage.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnImage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnImage.Name = "_factoryBtnImage"
        Me.HtmlEditor.BtnImage.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnImage.Text = "Image"
        Me.HtmlEditor.BtnIndent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnIndent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnIndent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnIndent.Name = "_factoryBtnIndent"
        Me.HtmlEditor.BtnIndent.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnIndent.Text = "Indent"
        Me.HtmlEditor.BtnInsertYouTubeVideo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnInsertYouTubeVideo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnInsertYouTubeVideo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnInsertYouTubeVideo.Name = "_factoryBtnInsertYouTubeVideo"
        Me.HtmlEditor.BtnInsertYouTubeVideo.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnInsertYouTubeVideo.Text = "Insert YouTube Video"
        Me.HtmlEditor.BtnItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnItalic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnItalic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnItalic.Name = "_factoryBtnItalic"
        Me.HtmlEditor.BtnItalic.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnItalic.Text = "Italic"
        Me.HtmlEditor.BtnNew.AccessibleName = "_factoryBtnNew"
        Me.HtmlEditor.BtnNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnNew.Name = "_factoryBtnNew"
        Me.HtmlEditor.BtnNew.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnNew.Text = "New"
        Me.HtmlEditor.BtnOpen.AccessibleName = "_factoryBtnOpen"
        Me.HtmlEditor.BtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnOpen.Name = "_factoryBtnOpen"
        Me.HtmlEditor.BtnOpen.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnOpen.Text = "Open"
        Me.HtmlEditor.BtnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnOrderedList.Name = "_factoryBtnOrderedList"
        Me.HtmlEditor.BtnOrderedList.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnOrderedList.Text = "Numbered List"
        Me.HtmlEditor.BtnOutdent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnOutdent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnOutdent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnOutdent.Name = "_factoryBtnOutdent"
        Me.HtmlEditor.BtnOutdent.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnOutdent.Text = "Outdent"
        Me.HtmlEditor.BtnPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnPaste.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnPaste.Name = "_factoryBtnPaste"
        Me.HtmlEditor.BtnPaste.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnPaste.Text = "Paste"
        Me.HtmlEditor.BtnPasteFromMSWord.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnPasteFromMSWord.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnPasteFromMSWord.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnPasteFromMSWord.Name = "_factoryBtnPasteFromMSWord"
        Me.HtmlEditor.BtnPasteFromMSWord.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnPasteFromMSWord.Text = "Paste the Content that you Copied from MS Word"
        Me.HtmlEditor.BtnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnPrint.Name = "_factoryBtnPrint"
        Me.HtmlEditor.BtnPrint.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnPrint.Text = "Print"
        Me.HtmlEditor.BtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnSave.Name = "_factoryBtnSave"
        Me.HtmlEditor.BtnSave.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnSave.Text = "Save"
        Me.HtmlEditor.BtnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnSearch.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnSearch.Name = "_factoryBtnSearch"
        Me.HtmlEditor.BtnSearch.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnSearch.Text = "Search"
        Me.HtmlEditor.BtnSpellCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnSpellCheck.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnSpellCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnSpellCheck.Name = "_factoryBtnSpellCheck"
        Me.HtmlEditor.BtnSpellCheck.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnSpellCheck.Text = "Check Spelling"
        Me.HtmlEditor.BtnStrikeThrough.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnStrikeThrough.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnStrikeThrough.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnStrikeThrough.Name = "_factoryBtnStrikeThrough"
        Me.HtmlEditor.BtnStrikeThrough.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnStrikeThrough.Text = "Strike Thru"
        Me.HtmlEditor.BtnSubscript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnSubscript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnSubscript.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnSubscript.Name = "_factoryBtnSubscript"
        Me.HtmlEditor.BtnSubscript.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnSubscript.Text = "Subscript"
        Me.HtmlEditor.BtnSuperScript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnSuperScript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnSuperScript.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnSuperScript.Name = "_factoryBtnSuperScript"
        Me.HtmlEditor.BtnSuperScript.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnSuperScript.Text = "Superscript"
        Me.HtmlEditor.BtnSymbol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnSymbol.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnSymbol.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnSymbol.Name = "_factoryBtnSymbol"
        Me.HtmlEditor.BtnSymbol.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnSymbol.Text = "Insert Symbols"
        Me.HtmlEditor.BtnTable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnTable.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnTable.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnTable.Name = "_factoryBtnTable"
        Me.HtmlEditor.BtnTable.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnTable.Text = "Table"
        Me.HtmlEditor.BtnUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnUnderline.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnUnderline.Name = "_factoryBtnUnderline"
        Me.HtmlEditor.BtnUnderline.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnUnderline.Text = "Underline"
        Me.HtmlEditor.BtnUnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HtmlEditor.BtnUnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.HtmlEditor.BtnUnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HtmlEditor.BtnUnOrderedList.Name = "_factoryBtnUnOrderedList"
        Me.HtmlEditor.BtnUnOrderedList.Size = New System.Drawing.Size(28, 28)
        Me.HtmlEditor.BtnUnOrderedList.Text = "Bullet List"
        Me.HtmlEditor.CmbFontName.AddSystemFonts = True
        Me.HtmlEditor.CmbFontName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.HtmlEditor.CmbFontName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.HtmlEditor.CmbFontName.MaxDropDownItems = 17
        Me.HtmlEditor.CmbFontName.Name = "_factoryCmbFontName"
        Me.HtmlEditor.CmbFontName.Size = New System.Drawing.Size(125, 31)
        Me.HtmlEditor.CmbFontName.Text = "Times New Roman"
        Me.HtmlEditor.CmbFontSize.Name = "_factoryCmbFontSize"
        Me.HtmlEditor.CmbFontSize.Size = New System.Drawing.Size(75, 31)
        Me.HtmlEditor.CmbFontSize.Text = "12pt"
        Me.HtmlEditor.CmbTitleInsert.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.HtmlEditor.CmbTitleInsert.Name = "_factoryCmbTitleInsert"
        Me.HtmlEditor.CmbTitleInsert.Size = New System.Drawing.Size(100, 31)
        Me.HtmlEditor.DocumentHtml = "<!DOCTYPE HTML PUBLIC ""-//W3C//DTD HTML 4.0 Transitional//EN"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<html><head>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<meta content=""text/html; charset=unicode"" http-equiv=""Content-Type"" />"
        Me.HtmlEditor.DocumentHtml = (Me.HtmlEditor.DocumentHtml & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</head>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<body bgcolor=""#ffffff""></body></" & _
                "html>")
        Me.HtmlEditor.EditorContextMenuStrip = Nothing
        Me.HtmlEditor.HeaderStyleContentElementID = "page_style"
        Me.HtmlEditor.HorizontalScroll = Nothing
        Me.HtmlEditor.Location = New System.Drawing.Point(13, 44)
        Me.HtmlEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.HtmlEditor.Name = "HtmlEditor"
        Me.HtmlEditor.Options.ConvertAbsoluteUrlsToRelativeUrls = False
        Me.HtmlEditor.Options.ConvertHyperlinkTargetsToBlankBeforePreview = False
        Me.HtmlEditor.Options.CustomDOCTYPE = Nothing
        Me.HtmlEditor.Options.DisableEditorRightClick = True
        Me.HtmlEditor.Options.FooterTagNavigatorFont = Nothing
        Me.HtmlEditor.Options.FooterTagNavigatorTextColor = System.Drawing.Color.Teal
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.ConnectionMode = SpiceLogic.HtmlEditorControl.Domain.BOs.UserOptions.FTPSettings.ConnectionModes.Passive
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.Host = Nothing
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.Password = Nothing
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.Port = Nothing
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.RemoteFolderPath = Nothing
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.Timeout = 4000
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.UrlOfTheRemoteFolderPath = Nothing
        Me.HtmlEditor.Options.FTPSettingsForRemoteResources.UserName = Nothing
        Me.HtmlEditor.Options.PasteImageFromClipboardBehavior = SpiceLogic.HtmlEditorControl.Domain.BOs.UserOptions.UserOption.ImageStorage.SaveInFileSystem
        Me.HtmlEditor.Size = New System.Drawing.Size(930, 663)
        Me.HtmlEditor.SpellCheckOptions.CurlyUnderlineImageFilePath = Nothing
        DictionaryFileInfo1.AffixFilePath = Nothing
        DictionaryFileInfo1.DictionaryFilePath = Nothing
        DictionaryFileInfo1.EnableUserDictionary = True
        DictionaryFileInfo1.UserDictionaryFilePath = Nothing
        Me.HtmlEditor.SpellCheckOptions.DictionaryFile = DictionaryFileInfo1
        Me.HtmlEditor.SpellCheckOptions.NHunspellDllFolderPath = Nothing
        Me.HtmlEditor.SpellCheckOptions.WaitAlertMessage = "Searching next messpelled word..... (please wait)"
        Me.HtmlEditor.TabIndex = 58
        Me.HtmlEditor.TlstrpSeparator1.Name = "_toolStripSeparator1"
        Me.HtmlEditor.TlstrpSeparator1.Size = New System.Drawing.Size(6, 31)
        Me.HtmlEditor.TlstrpSeparator2.Name = "_toolStripSeparator2"
        Me.HtmlEditor.TlstrpSeparator2.Size = New System.Drawing.Size(6, 31)
        Me.HtmlEditor.TlstrpSeparator3.Name = "_toolStripSeparator3"
        Me.HtmlEditor.TlstrpSeparator3.Size = New System.Drawing.Size(6, 31)
        Me.HtmlEditor.TlstrpSeparator4.Name = "_toolStripSeparator4"
        Me.HtmlEditor.TlstrpSeparator4.Size = New System.Drawing.Size(6, 31)
        Me.HtmlEditor.TlstrpSeparator5.Name = "_toolStripSeparator5"
        Me.HtmlEditor.TlstrpSeparator5.Size = New System.Drawing.Size(6, 31)
        Me.HtmlEditor.TlstrpSeparator6.Name = "_toolStripSeparator6"
        Me.HtmlEditor.TlstrpSeparator6.Size = New System.Drawing.Size(6, 31)
        Me.HtmlEditor.TlstrpSeparator7.Name = "_toolStripSeparator7"
        Me.HtmlEditor.TlstrpSeparator7.Size = New System.Drawing.Size(6, 31)
        Me.HtmlEditor.TlstrpSeparator8.Name = "_toolStripSeparator8"
        Me.HtmlEditor.TlstrpSeparator8.Size = New System.Drawing.Size(6, 31)
        Me.HtmlEditor.TlstrpSeparator9.Name = "_toolStripSeparator9"
        Me.HtmlEditor.TlstrpSeparator9.Size = New System.Drawing.Size(6, 31)
        Me.HtmlEditor.Toolbar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.HtmlEditor.Toolbar1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.HtmlEditor.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HtmlEditor.BtnNew, Me.HtmlEditor.BtnOpen, Me.HtmlEditor.BtnSave, Me.HtmlEditor.TlstrpSeparator1, Me.HtmlEditor.CmbFontName, Me.HtmlEditor.CmbFontSize, Me.HtmlEditor.TlstrpSeparator2, Me.HtmlEditor.BtnCut, Me.HtmlEditor.BtnCopy, Me.HtmlEditor.BtnPaste, Me.HtmlEditor.BtnPasteFromMSWord, Me.HtmlEditor.TlstrpSeparator3, Me.HtmlEditor.BtnBold, Me.HtmlEditor.BtnItalic, Me.HtmlEditor.BtnUnderline, Me.HtmlEditor.TlstrpSeparator4, Me.HtmlEditor.BtnFormatReset, Me.HtmlEditor.BtnFormatUndo, Me.HtmlEditor.BtnFormatRedo, Me.HtmlEditor.BtnPrint, Me.HtmlEditor.BtnSpellCheck, Me.HtmlEditor.BtnSearch, Me.ToolStripSeparator1})
        Me.HtmlEditor.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.HtmlEditor.Toolbar1.Name = "WinFormHtmlEditor_Toolbar1"
        Me.HtmlEditor.Toolbar1.Size = New System.Drawing.Size(930, 31)
        Me.HtmlEditor.Toolbar1.TabIndex = 0
        Me.HtmlEditor.Toolbar2.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.HtmlEditor.Toolbar2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.HtmlEditor.Toolbar2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HtmlEditor.BtnImage, Me.HtmlEditor.CmbTitleInsert, Me.HtmlEditor.BtnHighlightColor, Me.HtmlEditor.BtnFontColor, Me.HtmlEditor.TlstrpSeparator5, Me.HtmlEditor.BtnHyperlink, Me.HtmlEditor.BtnInsertYouTubeVideo, Me.ToolStripButton2, Me.HtmlEditor.BtnTable, Me.HtmlEditor.BtnSymbol, Me.HtmlEditor.BtnHorizontalRule, Me.HtmlEditor.TlstrpSeparator6, Me.HtmlEditor.BtnOrderedList, Me.HtmlEditor.BtnUnOrderedList, Me.HtmlEditor.TlstrpSeparator7, Me.HtmlEditor.BtnAlignLeft, Me.HtmlEditor.BtnAlignCenter, Me.HtmlEditor.BtnAlignRight, Me.HtmlEditor.TlstrpSeparator8, Me.HtmlEditor.BtnOutdent, Me.HtmlEditor.BtnIndent, Me.HtmlEditor.TlstrpSeparator9, Me.HtmlEditor.BtnStrikeThrough, Me.HtmlEditor.BtnSuperScript, Me.HtmlEditor.BtnSubscript, Me.HtmlEditor.BtnBodyStyle, Me.ToolStripSeparator2, Me.Fields, Me.addfield})
        Me.HtmlEditor.Toolbar2.Location = New System.Drawing.Point(0, 31)
        Me.HtmlEditor.Toolbar2.Name = "WinFormHtmlEditor_Toolbar2"
        Me.HtmlEditor.Toolbar2.Size = New System.Drawing.Size(930, 31)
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(24, 28)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Insert Picture"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'Fields
        '
        Me.Fields.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Fields.Name = "Fields"
        Me.Fields.Size = New System.Drawing.Size(121, 31)
        Me.Fields.Visible = False
        '
        'addfield
        '
        Me.addfield.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.addfield.Image = CType(resources.GetObject("addfield.Image"), System.Drawing.Image)
        Me.addfield.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.addfield.Name = "addfield"
        Me.addfield.Size = New System.Drawing.Size(61, 28)
        Me.addfield.Text = "Add Field"
        Me.addfield.Visible = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(951, 44)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(84, 13)
        Me.DmsLabel1.TabIndex = 62
        Me.DmsLabel1.Text = "Type of Template"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'template
        '
        Me.template.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.template.FormattingEnabled = True
        Me.template.Location = New System.Drawing.Point(950, 63)
        Me.template.Name = "template"
        Me.template.Size = New System.Drawing.Size(192, 21)
        Me.template.TabIndex = 63
        '
        'frmTemplateEditor
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1153, 729)
        Me.Controls.Add(Me.template)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.subject)
        Me.Controls.Add(Me.DmsFields)
        Me.Controls.Add(Me.SendButton)
        Me.Controls.Add(Me.EmlTextBox)
        Me.Controls.Add(Me.EMLabel)
        Me.Controls.Add(Me.SubjectLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.HtmlEditor)
        Me.Name = "frmTemplateEditor"
        Me.Text = "Template Editor"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.HtmlEditor, 0)
        Me.Controls.SetChildIndex(Me.SaveButton, 0)
        Me.Controls.SetChildIndex(Me.CancelButton, 0)
        Me.Controls.SetChildIndex(Me.SubjectLabel, 0)
        Me.Controls.SetChildIndex(Me.EMLabel, 0)
        Me.Controls.SetChildIndex(Me.EmlTextBox, 0)
        Me.Controls.SetChildIndex(Me.SendButton, 0)
        Me.Controls.SetChildIndex(Me.DmsFields, 0)
        Me.Controls.SetChildIndex(Me.subject, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.template, 0)
        Me.HtmlEditor.Toolbar1.ResumeLayout(False)
        Me.HtmlEditor.Toolbar1.PerformLayout()
        Me.HtmlEditor.Toolbar2.ResumeLayout(False)
        Me.HtmlEditor.Toolbar2.PerformLayout()
        Me.HtmlEditor.ResumeLayout(False)
        Me.HtmlEditor.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents subject As DorleVo.DmsTextBox
    Friend WithEvents DmsFields As DorleVo.DmsTable
    Friend WithEvents SendButton As DorleVo.DmsButton
    Friend WithEvents EmlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMLabel As DorleVo.DmsLabel
    Friend WithEvents SubjectLabel As DorleVo.DmsLabel
    Friend WithEvents CancelButton As DorleVo.DmsButton
    Friend WithEvents SaveButton As DorleVo.DmsButton
    Friend WithEvents HtmlEditor As SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Fields As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents addfield As System.Windows.Forms.ToolStripButton
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents template As System.Windows.Forms.ComboBox
End Class
