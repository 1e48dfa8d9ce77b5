<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSMSEMAILAppReminder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSMSEMAILAppReminder))
        Dim DictionaryFileInfo2 As SpiceLogic.HtmlEditorControl.Domain.DesignTime.DictionaryFileInfo = New SpiceLogic.HtmlEditorControl.Domain.DesignTime.DictionaryFileInfo()
        Me.GroupSMS = New DorleVo.DmsGroupControl()
        Me.Email = New SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Fields = New System.Windows.Forms.ToolStripComboBox()
        Me.addfield = New System.Windows.Forms.ToolStripButton()
        Me.txtSmsReminder = New DorleVo.DmsTextBox()
        Me.Save = New DorleVo.DmsButton()
        Me.TxtDays = New DorleVo.DmsTextBox()
        Me.DayLabel = New DorleVo.DmsLabel()
        Me.tblSubstitution = New DorleVo.DmsTable()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.TitleBox = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.Dmws1 = New JalriTo.com.cfhdocmail.DMWS()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.TypeMsg = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.GroupSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupSMS.SuspendLayout()
        Me.Email.Toolbar1.SuspendLayout()
        Me.Email.Toolbar2.SuspendLayout()
        Me.Email.SuspendLayout()
        CType(Me.TypeMsg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 506)
        Me.StatusBar1.Size = New System.Drawing.Size(13, 0)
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
        'GroupSMS
        '
        Me.GroupSMS.Controls.Add(Me.Email)
        Me.GroupSMS.Controls.Add(Me.txtSmsReminder)
        Me.GroupSMS.Location = New System.Drawing.Point(19, 22)
        Me.GroupSMS.Name = "GroupSMS"
        Me.GroupSMS.Size = New System.Drawing.Size(694, 504)
        Me.GroupSMS.TabIndex = 2
        Me.GroupSMS.Text = "SMS Appointment Reminder"
        Me.GroupSMS.Visible = False
        '
        'Email
        '
        Me.Email.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Email.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.Email.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.Email.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Email.BtnAlignCenter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnAlignCenter.Image = CType(resources.GetObject("Email.BtnAlignCenter.Image"), System.Drawing.Image)
        Me.Email.BtnAlignCenter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnAlignCenter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnAlignCenter.Name = "_factoryBtnAlignCenter"
        Me.Email.BtnAlignCenter.Size = New System.Drawing.Size(26, 26)
        Me.Email.BtnAlignCenter.Text = "Align Centre"
        Me.Email.BtnAlignLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnAlignLeft.Image = CType(resources.GetObject("Email.BtnAlignLeft.Image"), System.Drawing.Image)
        Me.Email.BtnAlignLeft.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnAlignLeft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnAlignLeft.Name = "_factoryBtnAlignLeft"
        Me.Email.BtnAlignLeft.Size = New System.Drawing.Size(26, 26)
        Me.Email.BtnAlignLeft.Text = "Align Left"
        Me.Email.BtnAlignRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnAlignRight.Image = CType(resources.GetObject("Email.BtnAlignRight.Image"), System.Drawing.Image)
        Me.Email.BtnAlignRight.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnAlignRight.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnAlignRight.Name = "_factoryBtnAlignRight"
        Me.Email.BtnAlignRight.Size = New System.Drawing.Size(26, 26)
        Me.Email.BtnAlignRight.Text = "Align Right"
        Me.Email.BtnBodyStyle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnBodyStyle.Image = CType(resources.GetObject("Email.BtnBodyStyle.Image"), System.Drawing.Image)
        Me.Email.BtnBodyStyle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnBodyStyle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnBodyStyle.Name = "_factoryBtnBodyStyle"
        Me.Email.BtnBodyStyle.Size = New System.Drawing.Size(27, 26)
        Me.Email.BtnBodyStyle.Text = "Document Style "
        Me.Email.BtnBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnBold.Image = CType(resources.GetObject("Email.BtnBold.Image"), System.Drawing.Image)
        Me.Email.BtnBold.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnBold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnBold.Name = "_factoryBtnBold"
        Me.Email.BtnBold.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnBold.Text = "Bold"
        Me.Email.BtnCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnCopy.Image = CType(resources.GetObject("Email.BtnCopy.Image"), System.Drawing.Image)
        Me.Email.BtnCopy.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnCopy.Name = "_factoryBtnCopy"
        Me.Email.BtnCopy.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnCopy.Text = "Copy"
        Me.Email.BtnCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnCut.Image = CType(resources.GetObject("Email.BtnCut.Image"), System.Drawing.Image)
        Me.Email.BtnCut.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnCut.Name = "_factoryBtnCut"
        Me.Email.BtnCut.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnCut.Text = "Cut"
        Me.Email.BtnFontColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnFontColor.Image = CType(resources.GetObject("Email.BtnFontColor.Image"), System.Drawing.Image)
        Me.Email.BtnFontColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnFontColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnFontColor.Name = "_factoryBtnFontColor"
        Me.Email.BtnFontColor.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnFontColor.Text = "Apply Font Color"
        Me.Email.BtnFormatRedo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnFormatRedo.Image = CType(resources.GetObject("Email.BtnFormatRedo.Image"), System.Drawing.Image)
        Me.Email.BtnFormatRedo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnFormatRedo.Name = "_factoryBtnRedo"
        Me.Email.BtnFormatRedo.Size = New System.Drawing.Size(24, 26)
        Me.Email.BtnFormatRedo.Text = "Redo"
        Me.Email.BtnFormatReset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnFormatReset.Image = CType(resources.GetObject("Email.BtnFormatReset.Image"), System.Drawing.Image)
        Me.Email.BtnFormatReset.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnFormatReset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnFormatReset.Name = "_factoryBtnFormatReset"
        Me.Email.BtnFormatReset.Size = New System.Drawing.Size(34, 26)
        Me.Email.BtnFormatReset.Text = "Remove Format"
        Me.Email.BtnFormatUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnFormatUndo.Image = CType(resources.GetObject("Email.BtnFormatUndo.Image"), System.Drawing.Image)
        Me.Email.BtnFormatUndo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnFormatUndo.Name = "_factoryBtnUndo"
        Me.Email.BtnFormatUndo.Size = New System.Drawing.Size(24, 26)
        Me.Email.BtnFormatUndo.Text = "Undo"
        Me.Email.BtnHighlightColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnHighlightColor.Image = CType(resources.GetObject("Email.BtnHighlightColor.Image"), System.Drawing.Image)
        Me.Email.BtnHighlightColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnHighlightColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnHighlightColor.Name = "_factoryBtnHighlightColor"
        Me.Email.BtnHighlightColor.Size = New System.Drawing.Size(27, 26)
        Me.Email.BtnHighlightColor.Text = "Apply Highlight Color"
        Me.Email.BtnHorizontalRule.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnHorizontalRule.Image = CType(resources.GetObject("Email.BtnHorizontalRule.Image"), System.Drawing.Image)
        Me.Email.BtnHorizontalRule.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnHorizontalRule.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnHorizontalRule.Name = "_factoryBtnHorizontalRule"
        Me.Email.BtnHorizontalRule.Size = New System.Drawing.Size(24, 26)
        Me.Email.BtnHorizontalRule.Text = "Insert Horizontal Rule"
        Me.Email.BtnHyperlink.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnHyperlink.Image = CType(resources.GetObject("Email.BtnHyperlink.Image"), System.Drawing.Image)
        Me.Email.BtnHyperlink.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnHyperlink.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnHyperlink.Name = "_factoryBtnHyperlink"
        Me.Email.BtnHyperlink.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnHyperlink.Text = "Hyperlink"
        Me.Email.BtnImage.AccessibleName = "_factoryBtnImage"
        Me.Email.BtnImage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnImage.Image = CType(resources.GetObject("Email.BtnImage.Image"), System.Drawing.Image)
        Me.Email.BtnImage.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnImage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnImage.Name = "_factoryBtnImage"
        Me.Email.BtnImage.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnImage.Text = "Image"
        Me.Email.BtnIndent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnIndent.Image = CType(resources.GetObject("Email.BtnIndent.Image"), System.Drawing.Image)
        Me.Email.BtnIndent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnIndent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnIndent.Name = "_factoryBtnIndent"
        Me.Email.BtnIndent.Size = New System.Drawing.Size(27, 26)
        Me.Email.BtnIndent.Text = "Indent"
        Me.Email.BtnInsertYouTubeVideo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnInsertYouTubeVideo.Image = CType(resources.GetObject("Email.BtnInsertYouTubeVideo.Image"), System.Drawing.Image)
        Me.Email.BtnInsertYouTubeVideo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnInsertYouTubeVideo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnInsertYouTubeVideo.Name = "_factoryBtnInsertYouTubeVideo"
        Me.Email.BtnInsertYouTubeVideo.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnInsertYouTubeVideo.Text = "Insert YouTube Video"
        Me.Email.BtnItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnItalic.Image = CType(resources.GetObject("Email.BtnItalic.Image"), System.Drawing.Image)
        Me.Email.BtnItalic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnItalic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnItalic.Name = "_factoryBtnItalic"
        Me.Email.BtnItalic.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnItalic.Text = "Italic"
        Me.Email.BtnNew.AccessibleName = "_factoryBtnNew"
        Me.Email.BtnNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnNew.Image = CType(resources.GetObject("Email.BtnNew.Image"), System.Drawing.Image)
        Me.Email.BtnNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnNew.Name = "_factoryBtnNew"
        Me.Email.BtnNew.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnNew.Text = "New"
        Me.Email.BtnOpen.AccessibleName = "_factoryBtnOpen"
        Me.Email.BtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnOpen.Image = CType(resources.GetObject("Email.BtnOpen.Image"), System.Drawing.Image)
        Me.Email.BtnOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnOpen.Name = "_factoryBtnOpen"
        Me.Email.BtnOpen.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnOpen.Text = "Open"
        Me.Email.BtnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnOrderedList.Image = CType(resources.GetObject("Email.BtnOrderedList.Image"), System.Drawing.Image)
        Me.Email.BtnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnOrderedList.Name = "_factoryBtnOrderedList"
        Me.Email.BtnOrderedList.Size = New System.Drawing.Size(24, 26)
        Me.Email.BtnOrderedList.Text = "Numbered List"
        Me.Email.BtnOutdent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnOutdent.Image = CType(resources.GetObject("Email.BtnOutdent.Image"), System.Drawing.Image)
        Me.Email.BtnOutdent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnOutdent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnOutdent.Name = "_factoryBtnOutdent"
        Me.Email.BtnOutdent.Size = New System.Drawing.Size(27, 26)
        Me.Email.BtnOutdent.Text = "Outdent"
        Me.Email.BtnPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnPaste.Image = CType(resources.GetObject("Email.BtnPaste.Image"), System.Drawing.Image)
        Me.Email.BtnPaste.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnPaste.Name = "_factoryBtnPaste"
        Me.Email.BtnPaste.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnPaste.Text = "Paste"
        Me.Email.BtnPasteFromMSWord.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnPasteFromMSWord.Image = CType(resources.GetObject("Email.BtnPasteFromMSWord.Image"), System.Drawing.Image)
        Me.Email.BtnPasteFromMSWord.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnPasteFromMSWord.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnPasteFromMSWord.Name = "_factoryBtnPasteFromMSWord"
        Me.Email.BtnPasteFromMSWord.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnPasteFromMSWord.Text = "Paste the Content that you Copied from MS Word"
        Me.Email.BtnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnPrint.Image = CType(resources.GetObject("Email.BtnPrint.Image"), System.Drawing.Image)
        Me.Email.BtnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnPrint.Name = "_factoryBtnPrint"
        Me.Email.BtnPrint.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnPrint.Text = "Print"
        Me.Email.BtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnSave.Image = CType(resources.GetObject("Email.BtnSave.Image"), System.Drawing.Image)
        Me.Email.BtnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnSave.Name = "_factoryBtnSave"
        Me.Email.BtnSave.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnSave.Text = "Save"
        Me.Email.BtnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnSearch.Image = CType(resources.GetObject("Email.BtnSearch.Image"), System.Drawing.Image)
        Me.Email.BtnSearch.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnSearch.Name = "_factoryBtnSearch"
        Me.Email.BtnSearch.Size = New System.Drawing.Size(24, 26)
        Me.Email.BtnSearch.Text = "Search"
        Me.Email.BtnSpellCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnSpellCheck.Image = CType(resources.GetObject("Email.BtnSpellCheck.Image"), System.Drawing.Image)
        Me.Email.BtnSpellCheck.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnSpellCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnSpellCheck.Name = "_factoryBtnSpellCheck"
        Me.Email.BtnSpellCheck.Size = New System.Drawing.Size(26, 26)
        Me.Email.BtnSpellCheck.Text = "Check Spelling"
        Me.Email.BtnStrikeThrough.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnStrikeThrough.Image = CType(resources.GetObject("Email.BtnStrikeThrough.Image"), System.Drawing.Image)
        Me.Email.BtnStrikeThrough.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnStrikeThrough.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnStrikeThrough.Name = "_factoryBtnStrikeThrough"
        Me.Email.BtnStrikeThrough.Size = New System.Drawing.Size(24, 26)
        Me.Email.BtnStrikeThrough.Text = "Strike Thru"
        Me.Email.BtnSubscript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnSubscript.Image = CType(resources.GetObject("Email.BtnSubscript.Image"), System.Drawing.Image)
        Me.Email.BtnSubscript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnSubscript.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnSubscript.Name = "_factoryBtnSubscript"
        Me.Email.BtnSubscript.Size = New System.Drawing.Size(27, 26)
        Me.Email.BtnSubscript.Text = "Subscript"
        Me.Email.BtnSuperScript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnSuperScript.Image = CType(resources.GetObject("Email.BtnSuperScript.Image"), System.Drawing.Image)
        Me.Email.BtnSuperScript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnSuperScript.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnSuperScript.Name = "_factoryBtnSuperScript"
        Me.Email.BtnSuperScript.Size = New System.Drawing.Size(27, 26)
        Me.Email.BtnSuperScript.Text = "Superscript"
        Me.Email.BtnSymbol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnSymbol.Image = CType(resources.GetObject("Email.BtnSymbol.Image"), System.Drawing.Image)
        Me.Email.BtnSymbol.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnSymbol.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnSymbol.Name = "_factoryBtnSymbol"
        Me.Email.BtnSymbol.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnSymbol.Text = "Insert Symbols"
        Me.Email.BtnTable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnTable.Image = CType(resources.GetObject("Email.BtnTable.Image"), System.Drawing.Image)
        Me.Email.BtnTable.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnTable.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnTable.Name = "_factoryBtnTable"
        Me.Email.BtnTable.Size = New System.Drawing.Size(24, 26)
        Me.Email.BtnTable.Text = "Table"
        Me.Email.BtnUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnUnderline.Image = CType(resources.GetObject("Email.BtnUnderline.Image"), System.Drawing.Image)
        Me.Email.BtnUnderline.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnUnderline.Name = "_factoryBtnUnderline"
        Me.Email.BtnUnderline.Size = New System.Drawing.Size(23, 26)
        Me.Email.BtnUnderline.Text = "Underline"
        Me.Email.BtnUnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email.BtnUnOrderedList.Image = CType(resources.GetObject("Email.BtnUnOrderedList.Image"), System.Drawing.Image)
        Me.Email.BtnUnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Email.BtnUnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email.BtnUnOrderedList.Name = "_factoryBtnUnOrderedList"
        Me.Email.BtnUnOrderedList.Size = New System.Drawing.Size(24, 26)
        Me.Email.BtnUnOrderedList.Text = "Bullet List"
        Me.Email.CmbFontName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Email.CmbFontName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Email.CmbFontName.MaxDropDownItems = 17
        Me.Email.CmbFontName.Name = "_factoryCmbFontName"
        Me.Email.CmbFontName.Size = New System.Drawing.Size(125, 29)
        Me.Email.CmbFontName.Text = "Times New Roman"
        Me.Email.CmbFontSize.Name = "_factoryCmbFontSize"
        Me.Email.CmbFontSize.Size = New System.Drawing.Size(75, 29)
        Me.Email.CmbFontSize.Text = "12pt"
        Me.Email.CmbTitleInsert.Name = "_factoryCmbTitleInsert"
        Me.Email.CmbTitleInsert.Size = New System.Drawing.Size(100, 29)
        Me.Email.DocumentHtml = resources.GetString("Email.DocumentHtml")
        Me.Email.EditorContextMenuStrip = Nothing
        Me.Email.HeaderStyleContentElementID = "page_style"
        Me.Email.HorizontalScroll = Nothing
        Me.Email.Location = New System.Drawing.Point(17, 37)
        Me.Email.Margin = New System.Windows.Forms.Padding(4)
        Me.Email.Name = "Email"
        Me.Email.Options.ConvertFileUrlsToLocalPaths = True
        Me.Email.Options.CustomDOCTYPE = Nothing
        Me.Email.Options.DisableEditorRightClick = True
        Me.Email.Options.FooterTagNavigatorFont = Nothing
        Me.Email.Options.FooterTagNavigatorTextColor = System.Drawing.Color.Teal
        Me.Email.Options.FTPSettingsForRemoteResources.ConnectionMode = SpiceLogic.HtmlEditorControl.Domain.BOs.UserOptions.FTPSettings.ConnectionModes.Passive
        Me.Email.Options.FTPSettingsForRemoteResources.Host = Nothing
        Me.Email.Options.FTPSettingsForRemoteResources.Password = Nothing
        Me.Email.Options.FTPSettingsForRemoteResources.Port = Nothing
        Me.Email.Options.FTPSettingsForRemoteResources.RemoteFolderPath = Nothing
        Me.Email.Options.FTPSettingsForRemoteResources.Timeout = 4000
        Me.Email.Options.FTPSettingsForRemoteResources.UrlOfTheRemoteFolderPath = Nothing
        Me.Email.Options.FTPSettingsForRemoteResources.UserName = Nothing
        Me.Email.Size = New System.Drawing.Size(658, 450)
        Me.Email.SpellCheckOptions.CurlyUnderlineImageFilePath = Nothing
        DictionaryFileInfo2.AffixFilePath = Nothing
        DictionaryFileInfo2.DictionaryFilePath = Nothing
        DictionaryFileInfo2.EnableUserDictionary = True
        DictionaryFileInfo2.UserDictionaryFilePath = Nothing
        Me.Email.SpellCheckOptions.DictionaryFile = DictionaryFileInfo2
        Me.Email.SpellCheckOptions.NHunspellDllFolderPath = Nothing
        Me.Email.SpellCheckOptions.WaitAlertMessage = "Searching next messpelled word..... (please wait)"
        Me.Email.TabIndex = 48
        Me.Email.TlstrpSeparator1.Name = "_toolStripSeparator1"
        Me.Email.TlstrpSeparator1.Size = New System.Drawing.Size(6, 29)
        Me.Email.TlstrpSeparator2.Name = "_toolStripSeparator2"
        Me.Email.TlstrpSeparator2.Size = New System.Drawing.Size(6, 29)
        Me.Email.TlstrpSeparator3.Name = "_toolStripSeparator3"
        Me.Email.TlstrpSeparator3.Size = New System.Drawing.Size(6, 29)
        Me.Email.TlstrpSeparator4.Name = "_toolStripSeparator4"
        Me.Email.TlstrpSeparator4.Size = New System.Drawing.Size(6, 29)
        Me.Email.TlstrpSeparator5.Name = "_toolStripSeparator5"
        Me.Email.TlstrpSeparator5.Size = New System.Drawing.Size(6, 29)
        Me.Email.TlstrpSeparator6.Name = "_toolStripSeparator6"
        Me.Email.TlstrpSeparator6.Size = New System.Drawing.Size(6, 29)
        Me.Email.TlstrpSeparator7.Name = "_toolStripSeparator7"
        Me.Email.TlstrpSeparator7.Size = New System.Drawing.Size(6, 29)
        Me.Email.TlstrpSeparator8.Name = "_toolStripSeparator8"
        Me.Email.TlstrpSeparator8.Size = New System.Drawing.Size(6, 29)
        Me.Email.TlstrpSeparator9.Name = "_toolStripSeparator9"
        Me.Email.TlstrpSeparator9.Size = New System.Drawing.Size(6, 29)
        Me.Email.Toolbar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Email.Toolbar1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Email.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Email.BtnNew, Me.Email.BtnOpen, Me.Email.BtnSave, Me.Email.TlstrpSeparator1, Me.Email.CmbFontName, Me.Email.CmbFontSize, Me.Email.TlstrpSeparator2, Me.Email.BtnCut, Me.Email.BtnCopy, Me.Email.BtnPaste, Me.Email.BtnPasteFromMSWord, Me.Email.TlstrpSeparator3, Me.Email.BtnBold, Me.Email.BtnItalic, Me.Email.BtnUnderline, Me.Email.TlstrpSeparator4, Me.Email.BtnFormatReset, Me.Email.BtnFormatUndo, Me.Email.BtnFormatRedo, Me.Email.BtnPrint, Me.Email.BtnSpellCheck, Me.Email.BtnSearch, Me.ToolStripSeparator1})
        Me.Email.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Email.Toolbar1.Name = "WinFormHtmlEditor_Toolbar1"
        Me.Email.Toolbar1.Size = New System.Drawing.Size(658, 29)
        Me.Email.Toolbar1.TabIndex = 0
        Me.Email.Toolbar2.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Email.Toolbar2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Email.Toolbar2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Email.CmbTitleInsert, Me.Email.BtnHighlightColor, Me.Email.BtnFontColor, Me.Email.BtnImage, Me.Email.TlstrpSeparator5, Me.Email.BtnHyperlink, Me.Email.BtnInsertYouTubeVideo, Me.Email.BtnTable, Me.Email.BtnSymbol, Me.Email.BtnHorizontalRule, Me.Email.TlstrpSeparator6, Me.Email.BtnOrderedList, Me.Email.BtnUnOrderedList, Me.Email.TlstrpSeparator7, Me.Email.BtnAlignLeft, Me.Email.BtnAlignCenter, Me.Email.BtnAlignRight, Me.Email.TlstrpSeparator8, Me.Email.BtnOutdent, Me.Email.BtnIndent, Me.Email.TlstrpSeparator9, Me.Email.BtnStrikeThrough, Me.Email.BtnSuperScript, Me.Email.BtnSubscript, Me.Email.BtnBodyStyle, Me.ToolStripSeparator2, Me.Fields, Me.addfield})
        Me.Email.Toolbar2.Location = New System.Drawing.Point(0, 29)
        Me.Email.Toolbar2.Name = "WinFormHtmlEditor_Toolbar2"
        Me.Email.Toolbar2.Size = New System.Drawing.Size(658, 29)
        Me.Email.Toolbar2.TabIndex = 0
        Me.Email.ToolbarContextMenuStrip = Nothing
        Me.Email.ToolbarFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Email.ToolbarFooter.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Email.ToolbarFooter.Location = New System.Drawing.Point(0, 543)
        Me.Email.ToolbarFooter.Name = "WinFormHtmlEditor_ToolbarFooter"
        Me.Email.ToolbarFooter.Size = New System.Drawing.Size(1089, 27)
        Me.Email.ToolbarFooter.TabIndex = 7
        Me.Email.ToolbarFooter.Visible = False
        Me.Email.VerticalScroll = Nothing
        Me.Email.Visible = False
        Me.Email.z__ignore = False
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
        Me.addfield.Size = New System.Drawing.Size(61, 19)
        Me.addfield.Text = "Add Field"
        Me.addfield.Visible = False
        '
        'txtSmsReminder
        '
        Me.txtSmsReminder.Amc = 1
        Me.txtSmsReminder.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtSmsReminder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmsReminder.IsSage = False
        Me.txtSmsReminder.Location = New System.Drawing.Point(18, 45)
        Me.txtSmsReminder.MultiLine = True
        Me.txtSmsReminder.MultiLineSeperator = "ü"
        Me.txtSmsReminder.Name = "txtSmsReminder"
        Me.txtSmsReminder.Password = False
        Me.txtSmsReminder.RecordName = "SmsReminder"
        Me.txtSmsReminder.SelectionStart = 0
        Me.txtSmsReminder.Size = New System.Drawing.Size(657, 440)
        Me.txtSmsReminder.Svmc = 0
        Me.txtSmsReminder.TabIndex = 15
        Me.txtSmsReminder.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtSmsReminder.Vmc = 4
        '
        'Save
        '
        Me.Save.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.Appearance.Options.UseFont = True
        Me.Save.DefaultButton = False
        Me.Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save.Location = New System.Drawing.Point(855, 493)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(97, 23)
        Me.Save.TabIndex = 18
        Me.Save.Text = "Save changes"
        Me.Save.UseVisualStyleBackColor = False
        '
        'TxtDays
        '
        Me.TxtDays.Amc = 1
        Me.TxtDays.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TxtDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDays.IsSage = False
        Me.TxtDays.Location = New System.Drawing.Point(770, 67)
        Me.TxtDays.MultiLine = False
        Me.TxtDays.MultiLineSeperator = "ü"
        Me.TxtDays.Name = "TxtDays"
        Me.TxtDays.Password = False
        Me.TxtDays.RecordName = "SmsReminder"
        Me.TxtDays.SelectionStart = 0
        Me.TxtDays.Size = New System.Drawing.Size(55, 24)
        Me.TxtDays.Svmc = 0
        Me.TxtDays.TabIndex = 17
        Me.TxtDays.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.TxtDays.Vmc = 2
        '
        'DayLabel
        '
        Me.DayLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DayLabel.ImageAlign = Nothing
        Me.DayLabel.Location = New System.Drawing.Point(728, 67)
        Me.DayLabel.Name = "DayLabel"
        Me.DayLabel.Size = New System.Drawing.Size(24, 13)
        Me.DayLabel.TabIndex = 16
        Me.DayLabel.Text = "Days"
        Me.DayLabel.TextAlign = Nothing
        '
        'tblSubstitution
        '
        Me.tblSubstitution.AllowManualSort = False
        Me.tblSubstitution.AllowMultiSelect = False
        Me.tblSubstitution.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblSubstitution.Appearance.Options.UseFont = True
        Me.tblSubstitution.Backcolor = System.Drawing.Color.Empty
        Me.tblSubstitution.Checked = False
        Me.tblSubstitution.Cols = 0
        Me.tblSubstitution.ColumnAutoSize = True
        Me.tblSubstitution.DmsDataControl = Nothing
        Me.tblSubstitution.Location = New System.Drawing.Point(728, 195)
        Me.tblSubstitution.Name = "tblSubstitution"
        Me.tblSubstitution.NoRefresh = False
        Me.tblSubstitution.Size = New System.Drawing.Size(224, 282)
        Me.tblSubstitution.TabIndex = 20
        Me.tblSubstitution.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(728, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Insert Substitution"
        Me.Label3.TextAlign = Nothing
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(728, 493)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(97, 23)
        Me.DmsButton1.TabIndex = 21
        Me.DmsButton1.Text = "Cancel"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'TitleBox
        '
        Me.TitleBox.Amc = 1
        Me.TitleBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TitleBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleBox.IsSage = False
        Me.TitleBox.Location = New System.Drawing.Point(770, 22)
        Me.TitleBox.MultiLine = False
        Me.TitleBox.MultiLineSeperator = "ü"
        Me.TitleBox.Name = "TitleBox"
        Me.TitleBox.Password = False
        Me.TitleBox.RecordName = "SmsReminder"
        Me.TitleBox.SelectionStart = 0
        Me.TitleBox.Size = New System.Drawing.Size(182, 24)
        Me.TitleBox.Svmc = 0
        Me.TitleBox.TabIndex = 23
        Me.TitleBox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TitleBox.Vmc = 3
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(728, 22)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(20, 13)
        Me.DmsLabel1.TabIndex = 22
        Me.DmsLabel1.Text = "Title"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'Dmws1
        '
        Me.Dmws1.Credentials = Nothing
        Me.Dmws1.Url = "https://www.cfhdocmail.com/LiveAPI2/DMWS.asmx"
        Me.Dmws1.UseDefaultCredentials = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(728, 114)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(24, 13)
        Me.DmsLabel2.TabIndex = 24
        Me.DmsLabel2.Text = "Type"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'TypeMsg
        '
        Me.TypeMsg.EditValue = "Email"
        Me.TypeMsg.Location = New System.Drawing.Point(770, 111)
        Me.TypeMsg.Name = "TypeMsg"
        Me.TypeMsg.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.TypeMsg.Properties.Items.AddRange(New Object() {"Email", "SMS"})
        Me.TypeMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TypeMsg.Size = New System.Drawing.Size(124, 20)
        Me.TypeMsg.TabIndex = 25
        '
        'frmSMSEMAILAppReminder
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(977, 528)
        Me.Controls.Add(Me.TypeMsg)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.TitleBox)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.tblSubstitution)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.GroupSMS)
        Me.Controls.Add(Me.TxtDays)
        Me.Controls.Add(Me.DayLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSMSEMAILAppReminder"
        Me.Text = "frmSMSEMAILAppReminder"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DayLabel, 0)
        Me.Controls.SetChildIndex(Me.TxtDays, 0)
        Me.Controls.SetChildIndex(Me.GroupSMS, 0)
        Me.Controls.SetChildIndex(Me.Save, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.tblSubstitution, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.TitleBox, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.TypeMsg, 0)
        CType(Me.GroupSMS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupSMS.ResumeLayout(False)
        Me.Email.Toolbar1.ResumeLayout(False)
        Me.Email.Toolbar1.PerformLayout()
        Me.Email.Toolbar2.ResumeLayout(False)
        Me.Email.Toolbar2.PerformLayout()
        Me.Email.ResumeLayout(False)
        Me.Email.PerformLayout()
        CType(Me.TypeMsg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupSMS As DorleVo.DmsGroupControl
    Friend WithEvents txtSmsReminder As DorleVo.DmsTextBox
    Friend WithEvents Save As DorleVo.DmsButton
    Friend WithEvents TxtDays As DorleVo.DmsTextBox
    Friend WithEvents DayLabel As DorleVo.DmsLabel
    Friend WithEvents tblSubstitution As DorleVo.DmsTable
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents TitleBox As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents Email As SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Fields As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents addfield As System.Windows.Forms.ToolStripButton
    Friend WithEvents Dmws1 As JalriTo.com.cfhdocmail.DMWS
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents TypeMsg As DevExpress.XtraEditors.ComboBoxEdit
End Class
