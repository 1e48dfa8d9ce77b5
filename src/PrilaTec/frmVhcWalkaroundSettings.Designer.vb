<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVhcWalkaroundSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVhcWalkaroundSettings))
        Me.gbChapters = New DorleVo.DmsGroupControl()
        Me.tblChapters = New DorleVo.DmsTable()
        Me.btnAddChapter = New DorleVo.DmsButton()
        Me.btnRemoveChapter = New DorleVo.DmsButton()
        Me.btnMoveUp = New DorleVo.DmsButton()
        Me.btnMoveDown = New DorleVo.DmsButton()
        Me.gbDetails = New DorleVo.DmsGroupControl()
        Me.lblChapterId = New DorleVo.DmsLabel()
        Me.txtChapterId = New DorleVo.DmsTextBox()
        Me.lblTitle = New DorleVo.DmsLabel()
        Me.txtTitle = New DorleVo.DmsTextBox()
        Me.lblMaxDuration = New DorleVo.DmsLabel()
        Me.txtMaxDuration = New DorleVo.DmsTextBox()
        Me.cbMandatory = New DorleVo.DmsCheckBox()
        Me.lblScript = New DorleVo.DmsLabel()
        Me.txtScript = New DorleVo.DmsTextBox()
        Me.lblPromptLines = New DorleVo.DmsLabel()
        Me.tblPromptLines = New DorleVo.DmsTable()
        Me.txtNewPromptLine = New DorleVo.DmsTextBox()
        Me.btnAddPrompt = New DorleVo.DmsButton()
        Me.btnRemovePrompt = New DorleVo.DmsButton()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        CType(Me.gbChapters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbChapters.SuspendLayout()
        CType(Me.gbDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbDetails.SuspendLayout()
        CType(Me.cbMandatory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'gbChapters
        '
        Me.gbChapters.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbChapters.Appearance.Options.UseBackColor = True
        Me.gbChapters.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gbChapters.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.gbChapters.AppearanceCaption.Options.UseFont = True
        Me.gbChapters.AppearanceCaption.Options.UseForeColor = True
        Me.gbChapters.Controls.Add(Me.tblChapters)
        Me.gbChapters.Controls.Add(Me.btnAddChapter)
        Me.gbChapters.Controls.Add(Me.btnRemoveChapter)
        Me.gbChapters.Controls.Add(Me.btnMoveUp)
        Me.gbChapters.Controls.Add(Me.btnMoveDown)
        Me.gbChapters.Location = New System.Drawing.Point(8, 8)
        Me.gbChapters.Name = "gbChapters"
        Me.gbChapters.Padding = New System.Windows.Forms.Padding(2)
        Me.gbChapters.Size = New System.Drawing.Size(280, 580)
        Me.gbChapters.TabIndex = 0
        Me.gbChapters.Text = "Chapters"
        '
        'tblChapters
        '
        Me.tblChapters.AllowManualSort = False
        Me.tblChapters.AllowMultiSelect = False
        Me.tblChapters.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblChapters.Appearance.Options.UseFont = True
        Me.tblChapters.Backcolor = System.Drawing.Color.Empty
        Me.tblChapters.CacheResults = False
        Me.tblChapters.Checked = False
        Me.tblChapters.Cols = 0
        Me.tblChapters.ColumnAutoSize = True
        Me.tblChapters.DmsDataControl = Nothing
        Me.tblChapters.Location = New System.Drawing.Point(7, 25)
        Me.tblChapters.Name = "tblChapters"
        Me.tblChapters.NoRefresh = False
        Me.tblChapters.Size = New System.Drawing.Size(266, 460)
        Me.tblChapters.TabIndex = 0
        Me.tblChapters.TableStyle = DorleVo.DmsTable.Style.Classic
        '
        'btnAddChapter
        '
        Me.btnAddChapter.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddChapter.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddChapter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddChapter.Appearance.Options.UseBackColor = True
        Me.btnAddChapter.Appearance.Options.UseBorderColor = True
        Me.btnAddChapter.Appearance.Options.UseForeColor = True
        Me.btnAddChapter.Appearance.Options.UseTextOptions = True
        Me.btnAddChapter.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddChapter.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnAddChapter.AppearanceHovered.Options.UseBackColor = True
        Me.btnAddChapter.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddChapter.DefaultButton = False
        Me.btnAddChapter.DmsDataControl = Nothing
        Me.btnAddChapter.Location = New System.Drawing.Point(7, 492)
        Me.btnAddChapter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddChapter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAddChapter.Name = "btnAddChapter"
        Me.btnAddChapter.Size = New System.Drawing.Size(120, 23)
        Me.btnAddChapter.TabIndex = 1
        Me.btnAddChapter.Text = "Add Chapter"
        Me.btnAddChapter.UseVisualStyleBackColor = False
        '
        'btnRemoveChapter
        '
        Me.btnRemoveChapter.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemoveChapter.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveChapter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemoveChapter.Appearance.Options.UseBackColor = True
        Me.btnRemoveChapter.Appearance.Options.UseBorderColor = True
        Me.btnRemoveChapter.Appearance.Options.UseForeColor = True
        Me.btnRemoveChapter.Appearance.Options.UseTextOptions = True
        Me.btnRemoveChapter.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemoveChapter.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRemoveChapter.AppearanceHovered.Options.UseBackColor = True
        Me.btnRemoveChapter.AppearanceHovered.Options.UseForeColor = True
        Me.btnRemoveChapter.DefaultButton = False
        Me.btnRemoveChapter.DmsDataControl = Nothing
        Me.btnRemoveChapter.Enabled = False
        Me.btnRemoveChapter.Location = New System.Drawing.Point(135, 492)
        Me.btnRemoveChapter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRemoveChapter.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRemoveChapter.Name = "btnRemoveChapter"
        Me.btnRemoveChapter.Size = New System.Drawing.Size(120, 23)
        Me.btnRemoveChapter.TabIndex = 2
        Me.btnRemoveChapter.Text = "Remove Chapter"
        Me.btnRemoveChapter.UseVisualStyleBackColor = False
        '
        'btnMoveUp
        '
        Me.btnMoveUp.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMoveUp.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMoveUp.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMoveUp.Appearance.Options.UseBackColor = True
        Me.btnMoveUp.Appearance.Options.UseBorderColor = True
        Me.btnMoveUp.Appearance.Options.UseForeColor = True
        Me.btnMoveUp.Appearance.Options.UseTextOptions = True
        Me.btnMoveUp.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMoveUp.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnMoveUp.AppearanceHovered.Options.UseBackColor = True
        Me.btnMoveUp.AppearanceHovered.Options.UseForeColor = True
        Me.btnMoveUp.DefaultButton = False
        Me.btnMoveUp.DmsDataControl = Nothing
        Me.btnMoveUp.Enabled = False
        Me.btnMoveUp.Location = New System.Drawing.Point(7, 522)
        Me.btnMoveUp.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMoveUp.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMoveUp.Name = "btnMoveUp"
        Me.btnMoveUp.Size = New System.Drawing.Size(120, 23)
        Me.btnMoveUp.TabIndex = 3
        Me.btnMoveUp.Text = "Move Up"
        Me.btnMoveUp.UseVisualStyleBackColor = False
        '
        'btnMoveDown
        '
        Me.btnMoveDown.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMoveDown.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMoveDown.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMoveDown.Appearance.Options.UseBackColor = True
        Me.btnMoveDown.Appearance.Options.UseBorderColor = True
        Me.btnMoveDown.Appearance.Options.UseForeColor = True
        Me.btnMoveDown.Appearance.Options.UseTextOptions = True
        Me.btnMoveDown.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMoveDown.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnMoveDown.AppearanceHovered.Options.UseBackColor = True
        Me.btnMoveDown.AppearanceHovered.Options.UseForeColor = True
        Me.btnMoveDown.DefaultButton = False
        Me.btnMoveDown.DmsDataControl = Nothing
        Me.btnMoveDown.Enabled = False
        Me.btnMoveDown.Location = New System.Drawing.Point(135, 522)
        Me.btnMoveDown.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMoveDown.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMoveDown.Name = "btnMoveDown"
        Me.btnMoveDown.Size = New System.Drawing.Size(120, 23)
        Me.btnMoveDown.TabIndex = 4
        Me.btnMoveDown.Text = "Move Down"
        Me.btnMoveDown.UseVisualStyleBackColor = False
        '
        'gbDetails
        '
        Me.gbDetails.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gbDetails.Appearance.Options.UseBackColor = True
        Me.gbDetails.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gbDetails.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.gbDetails.AppearanceCaption.Options.UseFont = True
        Me.gbDetails.AppearanceCaption.Options.UseForeColor = True
        Me.gbDetails.Controls.Add(Me.lblChapterId)
        Me.gbDetails.Controls.Add(Me.txtChapterId)
        Me.gbDetails.Controls.Add(Me.lblTitle)
        Me.gbDetails.Controls.Add(Me.txtTitle)
        Me.gbDetails.Controls.Add(Me.lblMaxDuration)
        Me.gbDetails.Controls.Add(Me.txtMaxDuration)
        Me.gbDetails.Controls.Add(Me.cbMandatory)
        Me.gbDetails.Controls.Add(Me.lblScript)
        Me.gbDetails.Controls.Add(Me.txtScript)
        Me.gbDetails.Controls.Add(Me.lblPromptLines)
        Me.gbDetails.Controls.Add(Me.tblPromptLines)
        Me.gbDetails.Controls.Add(Me.txtNewPromptLine)
        Me.gbDetails.Controls.Add(Me.btnAddPrompt)
        Me.gbDetails.Controls.Add(Me.btnRemovePrompt)
        Me.gbDetails.Location = New System.Drawing.Point(296, 8)
        Me.gbDetails.Name = "gbDetails"
        Me.gbDetails.Padding = New System.Windows.Forms.Padding(2)
        Me.gbDetails.Size = New System.Drawing.Size(596, 580)
        Me.gbDetails.TabIndex = 1
        Me.gbDetails.Text = "Chapter Details"
        '
        'lblChapterId
        '
        Me.lblChapterId.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblChapterId.ImageAlign = Nothing
        Me.lblChapterId.Location = New System.Drawing.Point(10, 30)
        Me.lblChapterId.Name = "lblChapterId"
        Me.lblChapterId.Size = New System.Drawing.Size(53, 13)
        Me.lblChapterId.TabIndex = 0
        Me.lblChapterId.Text = "Chapter ID"
        Me.lblChapterId.TextAlign = Nothing
        '
        'txtChapterId
        '
        Me.txtChapterId.AIPrompt = ""
        Me.txtChapterId.Amc = 25
        Me.txtChapterId.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtChapterId.DmsDataControl = Nothing
        Me.txtChapterId.HintText = ""
        Me.txtChapterId.IsModified = False
        Me.txtChapterId.IsSage = False
        Me.txtChapterId.Location = New System.Drawing.Point(100, 25)
        Me.txtChapterId.MultiLine = False
        Me.txtChapterId.MultiLineSeperator = "ü"
        Me.txtChapterId.Name = "txtChapterId"
        Me.txtChapterId.Padding = New System.Windows.Forms.Padding(1)
        Me.txtChapterId.Password = False
        Me.txtChapterId.ReadOnly = False
        Me.txtChapterId.RecordName = "walkaround"
        Me.txtChapterId.SelectionStart = 0
        Me.txtChapterId.Size = New System.Drawing.Size(200, 26)
        Me.txtChapterId.Svmc = 0
        Me.txtChapterId.TabIndex = 1
        Me.txtChapterId.Type = DorleVo.DmsTextBox.DataType.xAlphaNumeric
        Me.txtChapterId.Vmc = 0
        Me.txtChapterId.WordWrap = False
        '
        'lblTitle
        '
        Me.lblTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTitle.ImageAlign = Nothing
        Me.lblTitle.Location = New System.Drawing.Point(10, 65)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(20, 13)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "Title"
        Me.lblTitle.TextAlign = Nothing
        '
        'txtTitle
        '
        Me.txtTitle.AIPrompt = ""
        Me.txtTitle.Amc = 26
        Me.txtTitle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTitle.DmsDataControl = Nothing
        Me.txtTitle.HintText = ""
        Me.txtTitle.IsModified = False
        Me.txtTitle.IsSage = False
        Me.txtTitle.Location = New System.Drawing.Point(100, 60)
        Me.txtTitle.MultiLine = False
        Me.txtTitle.MultiLineSeperator = "ü"
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New System.Windows.Forms.Padding(1)
        Me.txtTitle.Password = False
        Me.txtTitle.ReadOnly = False
        Me.txtTitle.RecordName = "walkaround"
        Me.txtTitle.SelectionStart = 0
        Me.txtTitle.Size = New System.Drawing.Size(480, 26)
        Me.txtTitle.Svmc = 0
        Me.txtTitle.TabIndex = 3
        Me.txtTitle.Type = DorleVo.DmsTextBox.DataType.xAlphaNumeric
        Me.txtTitle.Vmc = 0
        Me.txtTitle.WordWrap = False
        '
        'lblMaxDuration
        '
        Me.lblMaxDuration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMaxDuration.ImageAlign = Nothing
        Me.lblMaxDuration.Location = New System.Drawing.Point(10, 100)
        Me.lblMaxDuration.Name = "lblMaxDuration"
        Me.lblMaxDuration.Size = New System.Drawing.Size(80, 13)
        Me.lblMaxDuration.TabIndex = 4
        Me.lblMaxDuration.Text = "Max Duration (s)"
        Me.lblMaxDuration.TextAlign = Nothing
        '
        'txtMaxDuration
        '
        Me.txtMaxDuration.AIPrompt = ""
        Me.txtMaxDuration.Amc = 29
        Me.txtMaxDuration.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMaxDuration.DmsDataControl = Nothing
        Me.txtMaxDuration.HintText = ""
        Me.txtMaxDuration.IsModified = False
        Me.txtMaxDuration.IsSage = False
        Me.txtMaxDuration.Location = New System.Drawing.Point(100, 95)
        Me.txtMaxDuration.MultiLine = False
        Me.txtMaxDuration.MultiLineSeperator = "ü"
        Me.txtMaxDuration.Name = "txtMaxDuration"
        Me.txtMaxDuration.Padding = New System.Windows.Forms.Padding(1)
        Me.txtMaxDuration.Password = False
        Me.txtMaxDuration.ReadOnly = False
        Me.txtMaxDuration.RecordName = "walkaround"
        Me.txtMaxDuration.SelectionStart = 0
        Me.txtMaxDuration.Size = New System.Drawing.Size(80, 26)
        Me.txtMaxDuration.Svmc = 0
        Me.txtMaxDuration.TabIndex = 5
        Me.txtMaxDuration.Type = DorleVo.DmsTextBox.DataType.xDecimal
        Me.txtMaxDuration.Vmc = 0
        Me.txtMaxDuration.WordWrap = False
        '
        'cbMandatory
        '
        Me.cbMandatory.Amc = 30
        Me.cbMandatory.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.cbMandatory.DmsDataControl = Nothing
        Me.cbMandatory.enabled = True
        Me.cbMandatory.FlatStyle = Nothing
        Me.cbMandatory.Location = New System.Drawing.Point(225, 95)
        Me.cbMandatory.Name = "cbMandatory"
        Me.cbMandatory.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMandatory.Properties.Appearance.Options.UseFont = True
        Me.cbMandatory.Properties.Caption = "Mandatory?"
        Me.cbMandatory.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.cbMandatory.RecordName = "walkaround"
        Me.cbMandatory.Size = New System.Drawing.Size(100, 19)
        Me.cbMandatory.Svmc = 0
        Me.cbMandatory.TabIndex = 6
        Me.cbMandatory.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.cbMandatory.TextImageRelation = Nothing
        Me.cbMandatory.UseVisualStyleBackColor = False
        Me.cbMandatory.Vmc = 0
        '
        'lblScript
        '
        Me.lblScript.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblScript.ImageAlign = Nothing
        Me.lblScript.Location = New System.Drawing.Point(10, 137)
        Me.lblScript.Name = "lblScript"
        Me.lblScript.Size = New System.Drawing.Size(81, 13)
        Me.lblScript.TabIndex = 7
        Me.lblScript.Text = "Suggested Script"
        Me.lblScript.TextAlign = Nothing
        '
        'txtScript
        '
        Me.txtScript.AIPrompt = ""
        Me.txtScript.Amc = 28
        Me.txtScript.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtScript.DmsDataControl = Nothing
        Me.txtScript.HintText = ""
        Me.txtScript.IsModified = False
        Me.txtScript.IsSage = False
        Me.txtScript.Location = New System.Drawing.Point(100, 130)
        Me.txtScript.MultiLine = True
        Me.txtScript.MultiLineSeperator = "ü"
        Me.txtScript.Name = "txtScript"
        Me.txtScript.Padding = New System.Windows.Forms.Padding(1)
        Me.txtScript.Password = False
        Me.txtScript.ReadOnly = False
        Me.txtScript.RecordName = "walkaround"
        Me.txtScript.SelectionStart = 0
        Me.txtScript.Size = New System.Drawing.Size(480, 65)
        Me.txtScript.Svmc = 0
        Me.txtScript.TabIndex = 8
        Me.txtScript.Type = DorleVo.DmsTextBox.DataType.xAlphaNumeric
        Me.txtScript.Vmc = 0
        Me.txtScript.WordWrap = False
        '
        'lblPromptLines
        '
        Me.lblPromptLines.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblPromptLines.ImageAlign = Nothing
        Me.lblPromptLines.Location = New System.Drawing.Point(10, 210)
        Me.lblPromptLines.Name = "lblPromptLines"
        Me.lblPromptLines.Size = New System.Drawing.Size(61, 13)
        Me.lblPromptLines.TabIndex = 9
        Me.lblPromptLines.Text = "Prompt Lines"
        Me.lblPromptLines.TextAlign = Nothing
        '
        'tblPromptLines
        '
        Me.tblPromptLines.AllowManualSort = False
        Me.tblPromptLines.AllowMultiSelect = False
        Me.tblPromptLines.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPromptLines.Appearance.Options.UseFont = True
        Me.tblPromptLines.Backcolor = System.Drawing.Color.Empty
        Me.tblPromptLines.CacheResults = False
        Me.tblPromptLines.Checked = False
        Me.tblPromptLines.Cols = 0
        Me.tblPromptLines.ColumnAutoSize = True
        Me.tblPromptLines.DmsDataControl = Nothing
        Me.tblPromptLines.Location = New System.Drawing.Point(10, 228)
        Me.tblPromptLines.Name = "tblPromptLines"
        Me.tblPromptLines.NoRefresh = False
        Me.tblPromptLines.Size = New System.Drawing.Size(570, 255)
        Me.tblPromptLines.TabIndex = 10
        Me.tblPromptLines.TableStyle = DorleVo.DmsTable.Style.Classic
        '
        'txtNewPromptLine
        '
        Me.txtNewPromptLine.AIPrompt = ""
        Me.txtNewPromptLine.Amc = 1
        Me.txtNewPromptLine.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNewPromptLine.DmsDataControl = Nothing
        Me.txtNewPromptLine.HintText = "Type a prompt line and click Add"
        Me.txtNewPromptLine.IsModified = False
        Me.txtNewPromptLine.IsSage = False
        Me.txtNewPromptLine.Location = New System.Drawing.Point(10, 492)
        Me.txtNewPromptLine.MultiLine = False
        Me.txtNewPromptLine.MultiLineSeperator = "ü"
        Me.txtNewPromptLine.Name = "txtNewPromptLine"
        Me.txtNewPromptLine.Padding = New System.Windows.Forms.Padding(1)
        Me.txtNewPromptLine.Password = False
        Me.txtNewPromptLine.ReadOnly = False
        Me.txtNewPromptLine.RecordName = "WrvInput"
        Me.txtNewPromptLine.SelectionStart = 0
        Me.txtNewPromptLine.Size = New System.Drawing.Size(370, 26)
        Me.txtNewPromptLine.Svmc = 0
        Me.txtNewPromptLine.TabIndex = 11
        Me.txtNewPromptLine.Type = DorleVo.DmsTextBox.DataType.xAlphaNumeric
        Me.txtNewPromptLine.Vmc = 0
        Me.txtNewPromptLine.WordWrap = False
        '
        'btnAddPrompt
        '
        Me.btnAddPrompt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddPrompt.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddPrompt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddPrompt.Appearance.Options.UseBackColor = True
        Me.btnAddPrompt.Appearance.Options.UseBorderColor = True
        Me.btnAddPrompt.Appearance.Options.UseForeColor = True
        Me.btnAddPrompt.Appearance.Options.UseTextOptions = True
        Me.btnAddPrompt.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnAddPrompt.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnAddPrompt.AppearanceHovered.Options.UseBackColor = True
        Me.btnAddPrompt.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddPrompt.DefaultButton = False
        Me.btnAddPrompt.DmsDataControl = Nothing
        Me.btnAddPrompt.Location = New System.Drawing.Point(388, 492)
        Me.btnAddPrompt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddPrompt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAddPrompt.Name = "btnAddPrompt"
        Me.btnAddPrompt.Size = New System.Drawing.Size(75, 23)
        Me.btnAddPrompt.TabIndex = 12
        Me.btnAddPrompt.Text = "Add"
        Me.btnAddPrompt.UseVisualStyleBackColor = False
        '
        'btnRemovePrompt
        '
        Me.btnRemovePrompt.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRemovePrompt.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemovePrompt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemovePrompt.Appearance.Options.UseBackColor = True
        Me.btnRemovePrompt.Appearance.Options.UseBorderColor = True
        Me.btnRemovePrompt.Appearance.Options.UseForeColor = True
        Me.btnRemovePrompt.Appearance.Options.UseTextOptions = True
        Me.btnRemovePrompt.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRemovePrompt.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRemovePrompt.AppearanceHovered.Options.UseBackColor = True
        Me.btnRemovePrompt.AppearanceHovered.Options.UseForeColor = True
        Me.btnRemovePrompt.DefaultButton = False
        Me.btnRemovePrompt.DmsDataControl = Nothing
        Me.btnRemovePrompt.Enabled = False
        Me.btnRemovePrompt.Location = New System.Drawing.Point(470, 492)
        Me.btnRemovePrompt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRemovePrompt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRemovePrompt.Name = "btnRemovePrompt"
        Me.btnRemovePrompt.Size = New System.Drawing.Size(90, 23)
        Me.btnRemovePrompt.TabIndex = 13
        Me.btnRemovePrompt.Text = "Remove Line"
        Me.btnRemovePrompt.UseVisualStyleBackColor = False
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
        Me.btnSave.Location = New System.Drawing.Point(8, 600)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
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
        Me.btnCancel.Location = New System.Drawing.Point(817, 600)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmVhcWalkaroundSettings
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 635)
        Me.Controls.Add(Me.gbChapters)
        Me.Controls.Add(Me.gbDetails)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmVhcWalkaroundSettings.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmVhcWalkaroundSettings.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmVhcWalkaroundSettings"
        Me.Text = "Walkaround Settings [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.gbDetails, 0)
        Me.Controls.SetChildIndex(Me.gbChapters, 0)
        CType(Me.gbChapters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbChapters.ResumeLayout(False)
        CType(Me.gbDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDetails.ResumeLayout(False)
        Me.gbDetails.PerformLayout()
        CType(Me.cbMandatory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gbChapters As DorleVo.DmsGroupControl
    Friend WithEvents tblChapters As DorleVo.DmsTable
    Friend WithEvents btnAddChapter As DorleVo.DmsButton
    Friend WithEvents btnRemoveChapter As DorleVo.DmsButton
    Friend WithEvents btnMoveUp As DorleVo.DmsButton
    Friend WithEvents btnMoveDown As DorleVo.DmsButton
    Friend WithEvents gbDetails As DorleVo.DmsGroupControl
    Friend WithEvents lblChapterId As DorleVo.DmsLabel
    Friend WithEvents txtChapterId As DorleVo.DmsTextBox
    Friend WithEvents lblTitle As DorleVo.DmsLabel
    Friend WithEvents txtTitle As DorleVo.DmsTextBox
    Friend WithEvents lblMaxDuration As DorleVo.DmsLabel
    Friend WithEvents txtMaxDuration As DorleVo.DmsTextBox
    Friend WithEvents cbMandatory As DorleVo.DmsCheckBox
    Friend WithEvents lblScript As DorleVo.DmsLabel
    Friend WithEvents txtScript As DorleVo.DmsTextBox
    Friend WithEvents lblPromptLines As DorleVo.DmsLabel
    Friend WithEvents tblPromptLines As DorleVo.DmsTable
    Friend WithEvents txtNewPromptLine As DorleVo.DmsTextBox
    Friend WithEvents btnAddPrompt As DorleVo.DmsButton
    Friend WithEvents btnRemovePrompt As DorleVo.DmsButton
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton

End Class
