<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHTMLEmail
    Inherits frmDmsBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHTMLEmail))
        Dim DictionaryFileInfo1 As SpiceLogic.HtmlEditorControl.Domain.DesignTime.DictionaryFileInfo = New SpiceLogic.HtmlEditorControl.Domain.DesignTime.DictionaryFileInfo()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SolrifenLabel3 = New DorleVo.DmsLabel()
        Me.CCTextBox = New DorleVo.DmsTextBox()
        Me.SolrifenLabel2 = New DorleVo.DmsLabel()
        Me.SecondEM = New System.Windows.Forms.CheckBox()
        Me.txtFrom = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.txtSubject = New DorleVo.DmsTextBox()
        Me.txtTo = New DorleVo.DmsTextBox()
        Me.btnSend = New DorleVo.DmsButton()
        Me.solrifenBtnAttach = New DorleVo.DmsButton()
        Me.EmailEditor = New SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Fields = New System.Windows.Forms.ToolStripComboBox()
        Me.addfield = New System.Windows.Forms.ToolStripButton()
        Me.insertimage = New System.Windows.Forms.ToolStripButton()
        Me.filelist = New System.Windows.Forms.ListBox()
        Me.removeAttach = New DorleVo.DmsButton()
        Me.SolrifenLabel1 = New DorleVo.DmsLabel()
        Me.Panel1.SuspendLayout()
        Me.EmailEditor.Toolbar1.SuspendLayout()
        Me.EmailEditor.Toolbar2.SuspendLayout()
        Me.EmailEditor.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusBar1.Location = New System.Drawing.Point(0, 0)
        Me.StatusBar1.Size = New System.Drawing.Size(0, 0)
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.SolrifenLabel3)
        Me.Panel1.Controls.Add(Me.CCTextBox)
        Me.Panel1.Controls.Add(Me.SolrifenLabel2)
        Me.Panel1.Controls.Add(Me.SecondEM)
        Me.Panel1.Controls.Add(Me.txtFrom)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtSubject)
        Me.Panel1.Controls.Add(Me.txtTo)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.MinimumSize = New System.Drawing.Size(761, 118)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(761, 128)
        Me.Panel1.TabIndex = 1
        '
        'SolrifenLabel3
        '
        Me.SolrifenLabel3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenLabel3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.SolrifenLabel3.Appearance.Options.UseFont = True
        Me.SolrifenLabel3.Appearance.Options.UseForeColor = True
        Me.SolrifenLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SolrifenLabel3.ImageAlign = Nothing
        Me.SolrifenLabel3.Location = New System.Drawing.Point(384, 65)
        Me.SolrifenLabel3.Name = "SolrifenLabel3"
        Me.SolrifenLabel3.Size = New System.Drawing.Size(115, 13)
        Me.SolrifenLabel3.TabIndex = 33
        Me.SolrifenLabel3.Text = "* Seperate emails with ,"
        Me.SolrifenLabel3.TextAlign = Nothing
        '
        'CCTextBox
        '
        Me.CCTextBox.AIPrompt = ""
        Me.CCTextBox.Amc = 1
        Me.CCTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCTextBox.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCTextBox.Appearance.Options.UseFont = True
        Me.CCTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CCTextBox.DmsDataControl = Nothing
        Me.CCTextBox.IsModified = False
        Me.CCTextBox.IsSage = False
        Me.CCTextBox.Location = New System.Drawing.Point(80, 61)
        Me.CCTextBox.MinimumSize = New System.Drawing.Size(265, 24)
        Me.CCTextBox.MultiLine = False
        Me.CCTextBox.MultiLineSeperator = "ü"
        Me.CCTextBox.Name = "Email"
        Me.CCTextBox.Password = False
        Me.CCTextBox.RecordName = "CCRecord"
        Me.CCTextBox.SelectionStart = 0
        Me.CCTextBox.Size = New System.Drawing.Size(278, 24)
        Me.CCTextBox.Svmc = 0
        Me.CCTextBox.TabIndex = 32
        Me.CCTextBox.Type = DorleVo.DmsTextBox.DataType.Text
        Me.CCTextBox.Vmc = 0
        Me.CCTextBox.WordWrap = False
        '
        'SolrifenLabel2
        '
        Me.SolrifenLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SolrifenLabel2.ImageAlign = Nothing
        Me.SolrifenLabel2.Location = New System.Drawing.Point(7, 65)
        Me.SolrifenLabel2.Name = "SolrifenLabel2"
        Me.SolrifenLabel2.Size = New System.Drawing.Size(16, 13)
        Me.SolrifenLabel2.TabIndex = 31
        Me.SolrifenLabel2.Text = "Cc:"
        Me.SolrifenLabel2.TextAlign = Nothing
        '
        'SecondEM
        '
        Me.SecondEM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SecondEM.AutoSize = True
        Me.SecondEM.Location = New System.Drawing.Point(384, 35)
        Me.SecondEM.Name = "SecondEM"
        Me.SecondEM.Size = New System.Drawing.Size(164, 17)
        Me.SecondEM.TabIndex = 30
        Me.SecondEM.Text = "Use secondary email address"
        Me.SecondEM.UseVisualStyleBackColor = True
        '
        'txtFrom
        '
        Me.txtFrom.AIPrompt = ""
        Me.txtFrom.Amc = 1
        Me.txtFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFrom.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFrom.Appearance.Options.UseFont = True
        Me.txtFrom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtFrom.DmsDataControl = Nothing
        Me.txtFrom.Enabled = False
        Me.txtFrom.IsModified = False
        Me.txtFrom.IsSage = False
        Me.txtFrom.Location = New System.Drawing.Point(80, 3)
        Me.txtFrom.MinimumSize = New System.Drawing.Size(265, 24)
        Me.txtFrom.MultiLine = False
        Me.txtFrom.MultiLineSeperator = "ü"
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Password = False
        Me.txtFrom.RecordName = "From"
        Me.txtFrom.SelectionStart = 0
        Me.txtFrom.Size = New System.Drawing.Size(278, 24)
        Me.txtFrom.Svmc = 0
        Me.txtFrom.TabIndex = 29
        Me.txtFrom.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtFrom.Vmc = 0
        Me.txtFrom.WordWrap = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(7, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "To:"
        Me.Label1.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(7, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "From:"
        Me.Label6.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(7, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Subject:"
        Me.Label3.TextAlign = Nothing
        '
        'txtSubject
        '
        Me.txtSubject.AIPrompt = ""
        Me.txtSubject.Amc = 4
        Me.txtSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubject.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubject.Appearance.Options.UseFont = True
        Me.txtSubject.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtSubject.DmsDataControl = Nothing
        Me.txtSubject.IsModified = False
        Me.txtSubject.IsSage = False
        Me.txtSubject.Location = New System.Drawing.Point(80, 91)
        Me.txtSubject.MinimumSize = New System.Drawing.Size(658, 24)
        Me.txtSubject.MultiLine = False
        Me.txtSubject.MultiLineSeperator = "ü"
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Password = False
        Me.txtSubject.RecordName = "Email"
        Me.txtSubject.SelectionStart = 0
        Me.txtSubject.Size = New System.Drawing.Size(670, 24)
        Me.txtSubject.Svmc = 0
        Me.txtSubject.TabIndex = 27
        Me.txtSubject.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtSubject.Vmc = 0
        Me.txtSubject.WordWrap = False
        '
        'txtTo
        '
        Me.txtTo.AIPrompt = ""
        Me.txtTo.Amc = 1
        Me.txtTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTo.Appearance.Options.UseFont = True
        Me.txtTo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTo.DmsDataControl = Nothing
        Me.txtTo.Enabled = False
        Me.txtTo.IsModified = False
        Me.txtTo.IsSage = False
        Me.txtTo.Location = New System.Drawing.Point(80, 31)
        Me.txtTo.MinimumSize = New System.Drawing.Size(265, 24)
        Me.txtTo.MultiLine = False
        Me.txtTo.MultiLineSeperator = "ü"
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Password = False
        Me.txtTo.RecordName = "Email"
        Me.txtTo.SelectionStart = 0
        Me.txtTo.Size = New System.Drawing.Size(278, 24)
        Me.txtTo.Svmc = 0
        Me.txtTo.TabIndex = 25
        Me.txtTo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtTo.Vmc = 0
        Me.txtTo.WordWrap = False
        '
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.Appearance.Options.UseFont = True
        Me.btnSend.DefaultButton = False
        Me.btnSend.DmsDataControl = Nothing
        Me.btnSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSend.Location = New System.Drawing.Point(780, 563)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(179, 33)
        Me.btnSend.TabIndex = 18
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = False
        '
        'solrifenBtnAttach
        '
        Me.solrifenBtnAttach.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.solrifenBtnAttach.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.solrifenBtnAttach.Appearance.Options.UseFont = True
        Me.solrifenBtnAttach.DefaultButton = True
        Me.solrifenBtnAttach.DmsDataControl = Nothing
        Me.solrifenBtnAttach.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.solrifenBtnAttach.Location = New System.Drawing.Point(780, 465)
        Me.solrifenBtnAttach.Name = "solrifenBtnAttach"
        Me.solrifenBtnAttach.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.solrifenBtnAttach.Size = New System.Drawing.Size(25, 23)
        Me.solrifenBtnAttach.TabIndex = 19
        Me.solrifenBtnAttach.Text = "+"
        Me.solrifenBtnAttach.UseVisualStyleBackColor = False
        '
        'EmailEditor
        '
        Me.EmailEditor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmailEditor.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.EmailEditor.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.EmailEditor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        '
        '
        '
        Me.EmailEditor.BtnAlignCenter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnAlignCenter.Image = CType(resources.GetObject("EmailEditor.BtnAlignCenter.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnAlignCenter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnAlignCenter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnAlignCenter.Name = "_factoryBtnAlignCenter"
        Me.EmailEditor.BtnAlignCenter.Size = New System.Drawing.Size(26, 26)
        Me.EmailEditor.BtnAlignCenter.Text = "Align Centre"
        '
        '
        '
        Me.EmailEditor.BtnAlignLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnAlignLeft.Image = CType(resources.GetObject("EmailEditor.BtnAlignLeft.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnAlignLeft.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnAlignLeft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnAlignLeft.Name = "_factoryBtnAlignLeft"
        Me.EmailEditor.BtnAlignLeft.Size = New System.Drawing.Size(26, 26)
        Me.EmailEditor.BtnAlignLeft.Text = "Align Left"
        '
        '
        '
        Me.EmailEditor.BtnAlignRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnAlignRight.Image = CType(resources.GetObject("EmailEditor.BtnAlignRight.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnAlignRight.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnAlignRight.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnAlignRight.Name = "_factoryBtnAlignRight"
        Me.EmailEditor.BtnAlignRight.Size = New System.Drawing.Size(26, 26)
        Me.EmailEditor.BtnAlignRight.Text = "Align Right"
        '
        '
        '
        Me.EmailEditor.BtnBodyStyle.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnBodyStyle.Image = CType(resources.GetObject("EmailEditor.BtnBodyStyle.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnBodyStyle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnBodyStyle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnBodyStyle.Name = "_factoryBtnBodyStyle"
        Me.EmailEditor.BtnBodyStyle.Size = New System.Drawing.Size(27, 26)
        Me.EmailEditor.BtnBodyStyle.Text = "Document Style "
        '
        '
        '
        Me.EmailEditor.BtnBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnBold.Image = CType(resources.GetObject("EmailEditor.BtnBold.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnBold.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnBold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnBold.Name = "_factoryBtnBold"
        Me.EmailEditor.BtnBold.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnBold.Text = "Bold"
        '
        '
        '
        Me.EmailEditor.BtnCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnCopy.Image = CType(resources.GetObject("EmailEditor.BtnCopy.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnCopy.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnCopy.Name = "_factoryBtnCopy"
        Me.EmailEditor.BtnCopy.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnCopy.Text = "Copy"
        '
        '
        '
        Me.EmailEditor.BtnCut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnCut.Image = CType(resources.GetObject("EmailEditor.BtnCut.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnCut.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnCut.Name = "_factoryBtnCut"
        Me.EmailEditor.BtnCut.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnCut.Text = "Cut"
        '
        '
        '
        Me.EmailEditor.BtnFontColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnFontColor.Image = CType(resources.GetObject("EmailEditor.BtnFontColor.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnFontColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnFontColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnFontColor.Name = "_factoryBtnFontColor"
        Me.EmailEditor.BtnFontColor.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnFontColor.Text = "Apply Font Color"
        '
        '
        '
        Me.EmailEditor.BtnFormatRedo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnFormatRedo.Image = CType(resources.GetObject("EmailEditor.BtnFormatRedo.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnFormatRedo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnFormatRedo.Name = "_factoryBtnRedo"
        Me.EmailEditor.BtnFormatRedo.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnFormatRedo.Text = "Redo"
        '
        '
        '
        Me.EmailEditor.BtnFormatReset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnFormatReset.Image = CType(resources.GetObject("EmailEditor.BtnFormatReset.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnFormatReset.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnFormatReset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnFormatReset.Name = "_factoryBtnFormatReset"
        Me.EmailEditor.BtnFormatReset.Size = New System.Drawing.Size(34, 26)
        Me.EmailEditor.BtnFormatReset.Text = "Remove Format"
        '
        '
        '
        Me.EmailEditor.BtnFormatUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnFormatUndo.Image = CType(resources.GetObject("EmailEditor.BtnFormatUndo.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnFormatUndo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnFormatUndo.Name = "_factoryBtnUndo"
        Me.EmailEditor.BtnFormatUndo.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnFormatUndo.Text = "Undo"
        '
        '
        '
        Me.EmailEditor.BtnHighlightColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnHighlightColor.Image = CType(resources.GetObject("EmailEditor.BtnHighlightColor.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnHighlightColor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnHighlightColor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnHighlightColor.Name = "_factoryBtnHighlightColor"
        Me.EmailEditor.BtnHighlightColor.Size = New System.Drawing.Size(27, 26)
        Me.EmailEditor.BtnHighlightColor.Text = "Apply Highlight Color"
        '
        '
        '
        Me.EmailEditor.BtnHorizontalRule.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnHorizontalRule.Image = CType(resources.GetObject("EmailEditor.BtnHorizontalRule.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnHorizontalRule.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnHorizontalRule.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnHorizontalRule.Name = "_factoryBtnHorizontalRule"
        Me.EmailEditor.BtnHorizontalRule.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnHorizontalRule.Text = "Insert Horizontal Rule"
        '
        '
        '
        Me.EmailEditor.BtnHyperlink.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnHyperlink.Image = CType(resources.GetObject("EmailEditor.BtnHyperlink.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnHyperlink.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnHyperlink.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnHyperlink.Name = "_factoryBtnHyperlink"
        Me.EmailEditor.BtnHyperlink.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnHyperlink.Text = "Hyperlink"
        '
        '
        '
        Me.EmailEditor.BtnImage.AccessibleName = "_factoryBtnImage"
        Me.EmailEditor.BtnImage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnImage.Image = CType(resources.GetObject("EmailEditor.BtnImage.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnImage.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnImage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnImage.Name = "_factoryBtnImage"
        Me.EmailEditor.BtnImage.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnImage.Text = "Image"
        '
        '
        '
        Me.EmailEditor.BtnIndent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnIndent.Image = CType(resources.GetObject("EmailEditor.BtnIndent.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnIndent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnIndent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnIndent.Name = "_factoryBtnIndent"
        Me.EmailEditor.BtnIndent.Size = New System.Drawing.Size(27, 26)
        Me.EmailEditor.BtnIndent.Text = "Indent"
        '
        '
        '
        Me.EmailEditor.BtnInsertYouTubeVideo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnInsertYouTubeVideo.Image = CType(resources.GetObject("EmailEditor.BtnInsertYouTubeVideo.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnInsertYouTubeVideo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnInsertYouTubeVideo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnInsertYouTubeVideo.Name = "_factoryBtnInsertYouTubeVideo"
        Me.EmailEditor.BtnInsertYouTubeVideo.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnInsertYouTubeVideo.Text = "Insert YouTube Video"
        '
        '
        '
        Me.EmailEditor.BtnItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnItalic.Image = CType(resources.GetObject("EmailEditor.BtnItalic.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnItalic.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnItalic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnItalic.Name = "_factoryBtnItalic"
        Me.EmailEditor.BtnItalic.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnItalic.Text = "Italic"
        '
        '
        '
        Me.EmailEditor.BtnNew.AccessibleName = "_factoryBtnNew"
        Me.EmailEditor.BtnNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnNew.Image = CType(resources.GetObject("EmailEditor.BtnNew.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnNew.Name = "_factoryBtnNew"
        Me.EmailEditor.BtnNew.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnNew.Text = "New"
        '
        '
        '
        Me.EmailEditor.BtnOpen.AccessibleName = "_factoryBtnOpen"
        Me.EmailEditor.BtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnOpen.Image = CType(resources.GetObject("EmailEditor.BtnOpen.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnOpen.Name = "_factoryBtnOpen"
        Me.EmailEditor.BtnOpen.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnOpen.Text = "Open"
        '
        '
        '
        Me.EmailEditor.BtnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnOrderedList.Image = CType(resources.GetObject("EmailEditor.BtnOrderedList.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnOrderedList.Name = "_factoryBtnOrderedList"
        Me.EmailEditor.BtnOrderedList.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnOrderedList.Text = "Numbered List"
        '
        '
        '
        Me.EmailEditor.BtnOutdent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnOutdent.Image = CType(resources.GetObject("EmailEditor.BtnOutdent.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnOutdent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnOutdent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnOutdent.Name = "_factoryBtnOutdent"
        Me.EmailEditor.BtnOutdent.Size = New System.Drawing.Size(27, 26)
        Me.EmailEditor.BtnOutdent.Text = "Outdent"
        '
        '
        '
        Me.EmailEditor.BtnPaste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnPaste.Image = CType(resources.GetObject("EmailEditor.BtnPaste.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnPaste.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnPaste.Name = "_factoryBtnPaste"
        Me.EmailEditor.BtnPaste.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnPaste.Text = "Paste"
        '
        '
        '
        Me.EmailEditor.BtnPasteFromMSWord.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnPasteFromMSWord.Image = CType(resources.GetObject("EmailEditor.BtnPasteFromMSWord.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnPasteFromMSWord.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnPasteFromMSWord.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnPasteFromMSWord.Name = "_factoryBtnPasteFromMSWord"
        Me.EmailEditor.BtnPasteFromMSWord.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnPasteFromMSWord.Text = "Paste the Content that you Copied from MS Word"
        '
        '
        '
        Me.EmailEditor.BtnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnPrint.Image = CType(resources.GetObject("EmailEditor.BtnPrint.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnPrint.Name = "_factoryBtnPrint"
        Me.EmailEditor.BtnPrint.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnPrint.Text = "Print"
        '
        '
        '
        Me.EmailEditor.BtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnSave.Image = CType(resources.GetObject("EmailEditor.BtnSave.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnSave.Name = "_factoryBtnSave"
        Me.EmailEditor.BtnSave.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnSave.Text = "Save"
        '
        '
        '
        Me.EmailEditor.BtnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnSearch.Image = CType(resources.GetObject("EmailEditor.BtnSearch.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnSearch.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnSearch.Name = "_factoryBtnSearch"
        Me.EmailEditor.BtnSearch.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnSearch.Text = "Search"
        '
        '
        '
        Me.EmailEditor.BtnSpellCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnSpellCheck.Image = CType(resources.GetObject("EmailEditor.BtnSpellCheck.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnSpellCheck.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnSpellCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnSpellCheck.Name = "_factoryBtnSpellCheck"
        Me.EmailEditor.BtnSpellCheck.Size = New System.Drawing.Size(26, 26)
        Me.EmailEditor.BtnSpellCheck.Text = "Check Spelling"
        '
        '
        '
        Me.EmailEditor.BtnStrikeThrough.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnStrikeThrough.Image = CType(resources.GetObject("EmailEditor.BtnStrikeThrough.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnStrikeThrough.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnStrikeThrough.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnStrikeThrough.Name = "_factoryBtnStrikeThrough"
        Me.EmailEditor.BtnStrikeThrough.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnStrikeThrough.Text = "Strike Thru"
        '
        '
        '
        Me.EmailEditor.BtnSubscript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnSubscript.Image = CType(resources.GetObject("EmailEditor.BtnSubscript.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnSubscript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnSubscript.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnSubscript.Name = "_factoryBtnSubscript"
        Me.EmailEditor.BtnSubscript.Size = New System.Drawing.Size(27, 26)
        Me.EmailEditor.BtnSubscript.Text = "Subscript"
        '
        '
        '
        Me.EmailEditor.BtnSuperScript.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnSuperScript.Image = CType(resources.GetObject("EmailEditor.BtnSuperScript.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnSuperScript.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnSuperScript.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnSuperScript.Name = "_factoryBtnSuperScript"
        Me.EmailEditor.BtnSuperScript.Size = New System.Drawing.Size(27, 26)
        Me.EmailEditor.BtnSuperScript.Text = "Superscript"
        '
        '
        '
        Me.EmailEditor.BtnSymbol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnSymbol.Image = CType(resources.GetObject("EmailEditor.BtnSymbol.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnSymbol.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnSymbol.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnSymbol.Name = "_factoryBtnSymbol"
        Me.EmailEditor.BtnSymbol.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnSymbol.Text = "Insert Symbols"
        '
        '
        '
        Me.EmailEditor.BtnTable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnTable.Image = CType(resources.GetObject("EmailEditor.BtnTable.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnTable.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnTable.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnTable.Name = "_factoryBtnTable"
        Me.EmailEditor.BtnTable.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnTable.Text = "Table"
        '
        '
        '
        Me.EmailEditor.BtnUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnUnderline.Image = CType(resources.GetObject("EmailEditor.BtnUnderline.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnUnderline.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnUnderline.Name = "_factoryBtnUnderline"
        Me.EmailEditor.BtnUnderline.Size = New System.Drawing.Size(23, 26)
        Me.EmailEditor.BtnUnderline.Text = "Underline"
        '
        '
        '
        Me.EmailEditor.BtnUnOrderedList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EmailEditor.BtnUnOrderedList.Image = CType(resources.GetObject("EmailEditor.BtnUnOrderedList.Image"), System.Drawing.Image)
        Me.EmailEditor.BtnUnOrderedList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.EmailEditor.BtnUnOrderedList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EmailEditor.BtnUnOrderedList.Name = "_factoryBtnUnOrderedList"
        Me.EmailEditor.BtnUnOrderedList.Size = New System.Drawing.Size(24, 26)
        Me.EmailEditor.BtnUnOrderedList.Text = "Bullet List"
        '
        '
        '
        Me.EmailEditor.CmbFontName.AddSystemFonts = True
        Me.EmailEditor.CmbFontName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EmailEditor.CmbFontName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.EmailEditor.CmbFontName.MaxDropDownItems = 17
        Me.EmailEditor.CmbFontName.Name = "_factoryCmbFontName"
        Me.EmailEditor.CmbFontName.Size = New System.Drawing.Size(125, 29)
        Me.EmailEditor.CmbFontName.Text = "Times New Roman"
        '
        '
        '
        Me.EmailEditor.CmbFontSize.Name = "_factoryCmbFontSize"
        Me.EmailEditor.CmbFontSize.Size = New System.Drawing.Size(75, 29)
        Me.EmailEditor.CmbFontSize.Text = "12pt"
        '
        '
        '
        Me.EmailEditor.CmbTitleInsert.Name = "_factoryCmbTitleInsert"
        Me.EmailEditor.CmbTitleInsert.Size = New System.Drawing.Size(100, 29)
        Me.EmailEditor.DocumentHtml = "<!DOCTYPE HTML PUBLIC ""-//W3C//DTD HTML 4.0 Transitional//EN"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<html><head>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<met" & _
    "a content=""text/html; charset=unicode"" http-equiv=""Content-Type"" />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</h" & _
    "ead>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<body bgcolor=""#ffffff""></body></html>"
        Me.EmailEditor.EditorContextMenuStrip = Nothing
        Me.EmailEditor.HeaderStyleContentElementID = "page_style"
        Me.EmailEditor.HorizontalScroll = Nothing
        Me.EmailEditor.Location = New System.Drawing.Point(9, 139)
        Me.EmailEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.EmailEditor.MinimumSize = New System.Drawing.Size(753, 457)
        Me.EmailEditor.Name = "EmailEditor"
        Me.EmailEditor.Options.ConvertFileUrlsToLocalPaths = True
        Me.EmailEditor.Options.CustomDOCTYPE = Nothing
        Me.EmailEditor.Options.DisableEditorRightClick = True
        Me.EmailEditor.Options.FooterTagNavigatorFont = Nothing
        Me.EmailEditor.Options.FooterTagNavigatorTextColor = System.Drawing.Color.Teal
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.ConnectionMode = SpiceLogic.HtmlEditorControl.Domain.BOs.UserOptions.FTPSettings.ConnectionModes.Standard
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.Host = Nothing
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.Password = Nothing
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.Port = New System.Nullable(Of Integer)()
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.RemoteFolderPath = Nothing
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.Timeout = 4000
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.UrlOfTheRemoteFolderPath = Nothing
        Me.EmailEditor.Options.FTPSettingsForRemoteResources.UserName = Nothing
        Me.EmailEditor.Options.PasteImageFromClipboardBehavior = SpiceLogic.HtmlEditorControl.Domain.BOs.UserOptions.UserOption.ImageStorage.AllowBase64Storage
        Me.EmailEditor.Size = New System.Drawing.Size(753, 457)
        Me.EmailEditor.SpellCheckOptions.CurlyUnderlineImageFilePath = Nothing
        DictionaryFileInfo1.AffixFilePath = Nothing
        DictionaryFileInfo1.DictionaryFilePath = Nothing
        DictionaryFileInfo1.EnableUserDictionary = True
        DictionaryFileInfo1.UserDictionaryFilePath = Nothing
        Me.EmailEditor.SpellCheckOptions.DictionaryFile = DictionaryFileInfo1
        Me.EmailEditor.SpellCheckOptions.NHunspellDllFolderPath = Nothing
        Me.EmailEditor.SpellCheckOptions.WaitAlertMessage = "Searching next messpelled word..... (please wait)"
        Me.EmailEditor.TabIndex = 49
        '
        '
        '
        Me.EmailEditor.TlstrpSeparator1.Name = "_toolStripSeparator1"
        Me.EmailEditor.TlstrpSeparator1.Size = New System.Drawing.Size(6, 29)
        '
        '
        '
        Me.EmailEditor.TlstrpSeparator2.Name = "_toolStripSeparator2"
        Me.EmailEditor.TlstrpSeparator2.Size = New System.Drawing.Size(6, 29)
        '
        '
        '
        Me.EmailEditor.TlstrpSeparator3.Name = "_toolStripSeparator3"
        Me.EmailEditor.TlstrpSeparator3.Size = New System.Drawing.Size(6, 29)
        '
        '
        '
        Me.EmailEditor.TlstrpSeparator4.Name = "_toolStripSeparator4"
        Me.EmailEditor.TlstrpSeparator4.Size = New System.Drawing.Size(6, 29)
        '
        '
        '
        Me.EmailEditor.TlstrpSeparator5.Name = "_toolStripSeparator5"
        Me.EmailEditor.TlstrpSeparator5.Size = New System.Drawing.Size(6, 29)
        '
        '
        '
        Me.EmailEditor.TlstrpSeparator6.Name = "_toolStripSeparator6"
        Me.EmailEditor.TlstrpSeparator6.Size = New System.Drawing.Size(6, 29)
        '
        '
        '
        Me.EmailEditor.TlstrpSeparator7.Name = "_toolStripSeparator7"
        Me.EmailEditor.TlstrpSeparator7.Size = New System.Drawing.Size(6, 29)
        '
        '
        '
        Me.EmailEditor.TlstrpSeparator8.Name = "_toolStripSeparator8"
        Me.EmailEditor.TlstrpSeparator8.Size = New System.Drawing.Size(6, 29)
        '
        '
        '
        Me.EmailEditor.TlstrpSeparator9.Name = "_toolStripSeparator9"
        Me.EmailEditor.TlstrpSeparator9.Size = New System.Drawing.Size(6, 29)
        '
        'Toolbar 1
        '
        Me.EmailEditor.Toolbar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.EmailEditor.Toolbar1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.EmailEditor.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmailEditor.BtnNew, Me.EmailEditor.BtnOpen, Me.EmailEditor.BtnSave, Me.EmailEditor.TlstrpSeparator1, Me.EmailEditor.CmbFontName, Me.EmailEditor.CmbFontSize, Me.EmailEditor.TlstrpSeparator2, Me.EmailEditor.BtnCut, Me.EmailEditor.BtnCopy, Me.EmailEditor.BtnPaste, Me.EmailEditor.BtnPasteFromMSWord, Me.EmailEditor.TlstrpSeparator3, Me.EmailEditor.BtnBold, Me.EmailEditor.BtnItalic, Me.EmailEditor.BtnUnderline, Me.EmailEditor.TlstrpSeparator4, Me.EmailEditor.BtnFormatReset, Me.EmailEditor.BtnFormatUndo, Me.EmailEditor.BtnFormatRedo, Me.EmailEditor.BtnPrint, Me.EmailEditor.BtnSpellCheck, Me.EmailEditor.BtnSearch, Me.ToolStripSeparator1})
        Me.EmailEditor.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.EmailEditor.Toolbar1.Name = "WinFormHtmlEditor_Toolbar1"
        Me.EmailEditor.Toolbar1.Size = New System.Drawing.Size(753, 29)
        Me.EmailEditor.Toolbar1.TabIndex = 0
        '
        'Toolbar 2
        '
        Me.EmailEditor.Toolbar2.BackColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.EmailEditor.Toolbar2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.EmailEditor.Toolbar2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmailEditor.BtnImage, Me.EmailEditor.CmbTitleInsert, Me.EmailEditor.BtnHighlightColor, Me.EmailEditor.BtnFontColor, Me.EmailEditor.TlstrpSeparator5, Me.EmailEditor.BtnHyperlink, Me.EmailEditor.BtnInsertYouTubeVideo, Me.EmailEditor.BtnTable, Me.EmailEditor.BtnSymbol, Me.EmailEditor.BtnHorizontalRule, Me.EmailEditor.TlstrpSeparator6, Me.EmailEditor.BtnOrderedList, Me.EmailEditor.BtnUnOrderedList, Me.EmailEditor.TlstrpSeparator7, Me.EmailEditor.BtnAlignLeft, Me.EmailEditor.BtnAlignCenter, Me.EmailEditor.BtnAlignRight, Me.EmailEditor.TlstrpSeparator8, Me.EmailEditor.BtnOutdent, Me.EmailEditor.BtnIndent, Me.EmailEditor.TlstrpSeparator9, Me.EmailEditor.BtnStrikeThrough, Me.EmailEditor.BtnSuperScript, Me.EmailEditor.BtnSubscript, Me.EmailEditor.BtnBodyStyle, Me.ToolStripSeparator2, Me.Fields, Me.addfield, Me.insertimage})
        Me.EmailEditor.Toolbar2.Location = New System.Drawing.Point(0, 29)
        Me.EmailEditor.Toolbar2.Name = "WinFormHtmlEditor_Toolbar2"
        Me.EmailEditor.Toolbar2.Size = New System.Drawing.Size(753, 29)
        Me.EmailEditor.Toolbar2.TabIndex = 0
        Me.EmailEditor.ToolbarContextMenuStrip = Nothing
        '
        'Toolbar Footer
        '
        Me.EmailEditor.ToolbarFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.EmailEditor.ToolbarFooter.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.EmailEditor.ToolbarFooter.Location = New System.Drawing.Point(0, 543)
        Me.EmailEditor.ToolbarFooter.Name = "WinFormHtmlEditor_ToolbarFooter"
        Me.EmailEditor.ToolbarFooter.Size = New System.Drawing.Size(1089, 27)
        Me.EmailEditor.ToolbarFooter.TabIndex = 7
        Me.EmailEditor.ToolbarFooter.Visible = False
        Me.EmailEditor.VerticalScroll = Nothing
        Me.EmailEditor.z__ignore = False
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
        'insertimage
        '
        Me.insertimage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.insertimage.Image = CType(resources.GetObject("insertimage.Image"), System.Drawing.Image)
        Me.insertimage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.insertimage.Name = "insertimage"
        Me.insertimage.Size = New System.Drawing.Size(24, 26)
        Me.insertimage.Text = "Insert image"
        '
        'filelist
        '
        Me.filelist.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.filelist.FormattingEnabled = True
        Me.filelist.Location = New System.Drawing.Point(780, 195)
        Me.filelist.Name = "filelist"
        Me.filelist.Size = New System.Drawing.Size(179, 264)
        Me.filelist.TabIndex = 50
        '
        'removeAttach
        '
        Me.removeAttach.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.removeAttach.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.removeAttach.Appearance.Options.UseFont = True
        Me.removeAttach.DefaultButton = True
        Me.removeAttach.DmsDataControl = Nothing
        Me.removeAttach.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.removeAttach.Location = New System.Drawing.Point(934, 465)
        Me.removeAttach.Name = "removeAttach"
        Me.removeAttach.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.removeAttach.Size = New System.Drawing.Size(25, 23)
        Me.removeAttach.TabIndex = 51
        Me.removeAttach.Text = "-"
        Me.removeAttach.UseVisualStyleBackColor = False
        '
        'SolrifenLabel1
        '
        Me.SolrifenLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SolrifenLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SolrifenLabel1.ImageAlign = Nothing
        Me.SolrifenLabel1.Location = New System.Drawing.Point(837, 470)
        Me.SolrifenLabel1.Name = "SolrifenLabel1"
        Me.SolrifenLabel1.Size = New System.Drawing.Size(56, 13)
        Me.SolrifenLabel1.TabIndex = 52
        Me.SolrifenLabel1.Text = "Attachment"
        Me.SolrifenLabel1.TextAlign = Nothing
        '
        'frmHTMLEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(971, 607)
        Me.Controls.Add(Me.SolrifenLabel1)
        Me.Controls.Add(Me.removeAttach)
        Me.Controls.Add(Me.filelist)
        Me.Controls.Add(Me.EmailEditor)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.solrifenBtnAttach)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmHTMLEmail"
        Me.Text = "Email Editor"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.solrifenBtnAttach, 0)
        Me.Controls.SetChildIndex(Me.btnSend, 0)
        Me.Controls.SetChildIndex(Me.EmailEditor, 0)
        Me.Controls.SetChildIndex(Me.filelist, 0)
        Me.Controls.SetChildIndex(Me.removeAttach, 0)
        Me.Controls.SetChildIndex(Me.SolrifenLabel1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.EmailEditor.Toolbar1.ResumeLayout(False)
        Me.EmailEditor.Toolbar1.PerformLayout()
        Me.EmailEditor.Toolbar2.ResumeLayout(False)
        Me.EmailEditor.Toolbar2.PerformLayout()
        Me.EmailEditor.ResumeLayout(False)
        Me.EmailEditor.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtFrom As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtSubject As DorleVo.DmsTextBox
    Friend WithEvents txtTo As DorleVo.DmsTextBox
    Friend WithEvents btnSend As DorleVo.DmsButton
    Friend WithEvents solrifenBtnAttach As DorleVo.DmsButton
    Friend WithEvents EmailEditor As SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Fields As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents addfield As System.Windows.Forms.ToolStripButton
    Friend WithEvents filelist As System.Windows.Forms.ListBox
    Friend WithEvents removeAttach As DorleVo.DmsButton
    Friend WithEvents SolrifenLabel1 As DorleVo.DmsLabel
    Friend WithEvents insertimage As System.Windows.Forms.ToolStripButton
    Friend WithEvents SecondEM As System.Windows.Forms.CheckBox
    Friend WithEvents SolrifenLabel3 As DorleVo.DmsLabel
    Friend WithEvents CCTextBox As DorleVo.DmsTextBox
    Friend WithEvents SolrifenLabel2 As DorleVo.DmsLabel
End Class
