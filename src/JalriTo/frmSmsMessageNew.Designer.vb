<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmsMessageNew
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents TbDescription As DorleVo.DmsTextBox
    Friend WithEvents LblAvailableFields As DorleVo.DmsLabel
    Friend WithEvents BtnOk As DorleVo.DmsButton
    Friend WithEvents TblAvailableFields As DorleVo.DmsTable
    Friend WithEvents BtnSaveTemplate As DorleVo.DmsButton
    Friend WithEvents LblExTemplates As DorleVo.DmsLabel
    Friend WithEvents lblActiveTemplate As DorleVo.DmsLabel
    Friend WithEvents btnNewTemplate As DorleVo.DmsButton
    Friend WithEvents TamplatesList As DorleVo.DmsReport
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents TamplateDesc As DorleVo.DmsTextBox
    Friend WithEvents TamplateName As DorleVo.DmsTextBox
    Friend WithEvents AddLink As DorleVo.DmsButton
    Friend WithEvents DeleteButton As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSmsMessageNew))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.LblAvailableFields = New DorleVo.DmsLabel()
        Me.LblExTemplates = New DorleVo.DmsLabel()
        Me.lblActiveTemplate = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.AddLink = New DorleVo.DmsButton()
        Me.TamplateDesc = New DorleVo.DmsTextBox()
        Me.TamplateName = New DorleVo.DmsTextBox()
        Me.TamplatesList = New DorleVo.DmsReport()
        Me.btnNewTemplate = New DorleVo.DmsButton()
        Me.BtnSaveTemplate = New DorleVo.DmsButton()
        Me.BtnOk = New DorleVo.DmsButton()
        Me.TblAvailableFields = New DorleVo.DmsTable()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.TbDescription = New DorleVo.DmsTextBox()
        Me.DeleteButton = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 832)
        Me.StatusBar1.Size = New System.Drawing.Size(1338, 24)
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
        Me.Label1.Location = New System.Drawing.Point(297, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Message"
        Me.Label1.TextAlign = Nothing
        '
        'LblAvailableFields
        '
        Me.LblAvailableFields.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblAvailableFields.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblAvailableFields.ImageAlign = Nothing
        Me.LblAvailableFields.Location = New System.Drawing.Point(817, 53)
        Me.LblAvailableFields.Name = "LblAvailableFields"
        Me.LblAvailableFields.Size = New System.Drawing.Size(73, 13)
        Me.LblAvailableFields.TabIndex = 5
        Me.LblAvailableFields.Text = "Available Fields"
        Me.LblAvailableFields.TextAlign = Nothing
        '
        'LblExTemplates
        '
        Me.LblExTemplates.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.LblExTemplates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblExTemplates.ImageAlign = Nothing
        Me.LblExTemplates.Location = New System.Drawing.Point(12, 55)
        Me.LblExTemplates.Name = "LblExTemplates"
        Me.LblExTemplates.Size = New System.Drawing.Size(49, 13)
        Me.LblExTemplates.TabIndex = 11
        Me.LblExTemplates.Text = "Templates"
        Me.LblExTemplates.TextAlign = Nothing
        '
        'lblActiveTemplate
        '
        Me.lblActiveTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblActiveTemplate.ImageAlign = Nothing
        Me.lblActiveTemplate.Location = New System.Drawing.Point(12, 16)
        Me.lblActiveTemplate.Name = "lblActiveTemplate"
        Me.lblActiveTemplate.Size = New System.Drawing.Size(74, 13)
        Me.lblActiveTemplate.TabIndex = 13
        Me.lblActiveTemplate.Text = "Template Name"
        Me.lblActiveTemplate.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(306, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Template Description"
        Me.Label2.TextAlign = Nothing
        '
        'AddLink
        '
        Me.AddLink.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AddLink.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddLink.Appearance.Options.UseFont = True
        Me.AddLink.DefaultButton = False
        Me.AddLink.DmsDataControl = Nothing
        Me.AddLink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddLink.Location = New System.Drawing.Point(717, 470)
        Me.AddLink.Name = "AddLink"
        Me.AddLink.Size = New System.Drawing.Size(84, 23)
        Me.AddLink.TabIndex = 53
        Me.AddLink.Text = "Add/Edit Link"
        Me.AddLink.UseVisualStyleBackColor = False
        Me.AddLink.Visible = False
        '
        'TamplateDesc
        '
        Me.TamplateDesc.Amc = 2
        Me.TamplateDesc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TamplateDesc.Appearance.Options.UseFont = True
        Me.TamplateDesc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TamplateDesc.DmsDataControl = Nothing
        Me.TamplateDesc.IsModified = False
        Me.TamplateDesc.IsSage = False
        Me.TamplateDesc.Location = New System.Drawing.Point(420, 12)
        Me.TamplateDesc.MultiLine = False
        Me.TamplateDesc.MultiLineSeperator = "ü"
        Me.TamplateDesc.Name = "TamplateDesc"
        Me.TamplateDesc.Password = False
        Me.TamplateDesc.RecordName = "SMS"
        Me.TamplateDesc.SelectionStart = CType(0, Object)
        Me.TamplateDesc.Size = New System.Drawing.Size(545, 24)
        Me.TamplateDesc.Svmc = 0
        Me.TamplateDesc.TabIndex = 52
        Me.TamplateDesc.Type = DorleVo.DmsTextBox.DataType.CharC
        Me.TamplateDesc.Vmc = 1
        '
        'TamplateName
        '
        Me.TamplateName.Amc = 1
        Me.TamplateName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TamplateName.Appearance.Options.UseFont = True
        Me.TamplateName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TamplateName.DmsDataControl = Nothing
        Me.TamplateName.IsModified = False
        Me.TamplateName.IsSage = False
        Me.TamplateName.Location = New System.Drawing.Point(97, 12)
        Me.TamplateName.MultiLine = False
        Me.TamplateName.MultiLineSeperator = "ü"
        Me.TamplateName.Name = "TamplateName"
        Me.TamplateName.Password = False
        Me.TamplateName.RecordName = "SMS"
        Me.TamplateName.SelectionStart = CType(0, Object)
        Me.TamplateName.Size = New System.Drawing.Size(203, 24)
        Me.TamplateName.Svmc = 0
        Me.TamplateName.TabIndex = 51
        Me.TamplateName.Type = DorleVo.DmsTextBox.DataType.CharC
        Me.TamplateName.Vmc = 1
        '
        'TamplatesList
        '
        Me.TamplatesList.AllowColumnMove = False
        Me.TamplatesList.AllowSort = True
        Me.TamplatesList.AllowUpdate = False
        Me.TamplatesList.AllowUpdateOnBlur = False
        Me.TamplatesList.AlternatingRows = False
        Me.TamplatesList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TamplatesList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TamplatesList.Appearance.Options.UseFont = True
        Me.TamplatesList.AutoFilter = True
        Me.TamplatesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TamplatesList.CaptionHeight = 0
        Me.TamplatesList.CollapseColor = System.Drawing.Color.Empty
        Me.TamplatesList.ComboBoxSource = Nothing
        Me.TamplatesList.Cursor = System.Windows.Forms.Cursors.Default
        Me.TamplatesList.DataMember = ""
        Me.TamplatesList.DataSource = Nothing
        Me.TamplatesList.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = ""
        Me.TamplatesList.DmsDataControl = clsDmsData1
        Me.TamplatesList.ExpandColor = System.Drawing.Color.Empty
        Me.TamplatesList.ExportInProgress = False
        Me.TamplatesList.FetchRowStyles = False
        Me.TamplatesList.FilterBar = False
        Me.TamplatesList.GroupBar = False
        Me.TamplatesList.GroupByCaption = Nothing
        Me.TamplatesList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SummaryText
        Me.TamplatesList.Heading = Nothing
        Me.TamplatesList.Location = New System.Drawing.Point(15, 81)
        Me.TamplatesList.LookupDataSource = Nothing
        Me.TamplatesList.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.TamplatesList.MarqueeStyle = Nothing
        Me.TamplatesList.MultiSelect = False
        Me.TamplatesList.Name = "TamplatesList"
        Me.TamplatesList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TamplatesList.ScrollTrack = False
        Me.TamplatesList.ShowSelectedCell = True
        Me.TamplatesList.Size = New System.Drawing.Size(260, 367)
        Me.TamplatesList.SourceDataView = Nothing
        Me.TamplatesList.TabIndex = 16
        Me.TamplatesList.ToolTipController = Nothing
        Me.TamplatesList.WrapCellPointer = False
        '
        'btnNewTemplate
        '
        Me.btnNewTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNewTemplate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewTemplate.Appearance.Options.UseFont = True
        Me.btnNewTemplate.DefaultButton = False
        Me.btnNewTemplate.DmsDataControl = Nothing
        Me.btnNewTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewTemplate.Location = New System.Drawing.Point(15, 470)
        Me.btnNewTemplate.Name = "btnNewTemplate"
        Me.btnNewTemplate.Size = New System.Drawing.Size(81, 23)
        Me.btnNewTemplate.TabIndex = 14
        Me.btnNewTemplate.Text = "New Template"
        Me.btnNewTemplate.UseVisualStyleBackColor = False
        '
        'BtnSaveTemplate
        '
        Me.BtnSaveTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnSaveTemplate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveTemplate.Appearance.Options.UseFont = True
        Me.BtnSaveTemplate.DefaultButton = False
        Me.BtnSaveTemplate.DmsDataControl = Nothing
        Me.BtnSaveTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSaveTemplate.Location = New System.Drawing.Point(198, 470)
        Me.BtnSaveTemplate.Name = "BtnSaveTemplate"
        Me.BtnSaveTemplate.Size = New System.Drawing.Size(77, 23)
        Me.BtnSaveTemplate.TabIndex = 9
        Me.BtnSaveTemplate.Text = "Save Template"
        Me.BtnSaveTemplate.UseVisualStyleBackColor = False
        '
        'BtnOk
        '
        Me.BtnOk.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnOk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOk.Appearance.Options.UseFont = True
        Me.BtnOk.DefaultButton = False
        Me.BtnOk.DmsDataControl = Nothing
        Me.BtnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOk.Location = New System.Drawing.Point(471, 470)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(75, 23)
        Me.BtnOk.TabIndex = 6
        Me.BtnOk.Text = "Send"
        Me.BtnOk.UseVisualStyleBackColor = False
        '
        'TblAvailableFields
        '
        Me.TblAvailableFields.AllowManualSort = False
        Me.TblAvailableFields.AllowMultiSelect = False
        Me.TblAvailableFields.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TblAvailableFields.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblAvailableFields.Appearance.Options.UseFont = True
        Me.TblAvailableFields.Backcolor = System.Drawing.Color.Empty
        Me.TblAvailableFields.Checked = False
        Me.TblAvailableFields.Cols = 0
        Me.TblAvailableFields.ColumnAutoSize = True
        Me.TblAvailableFields.DmsDataControl = Nothing
        Me.TblAvailableFields.Location = New System.Drawing.Point(820, 81)
        Me.TblAvailableFields.Name = "TblAvailableFields"
        Me.TblAvailableFields.NoRefresh = False
        Me.TblAvailableFields.Size = New System.Drawing.Size(183, 367)
        Me.TblAvailableFields.TabIndex = 4
        Me.TblAvailableFields.TableStyle = DorleVo.DmsTable.Style.ComboList
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(365, 470)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'TbDescription
        '
        Me.TbDescription.Amc = 7
        Me.TbDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbDescription.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbDescription.Appearance.Options.UseFont = True
        Me.TbDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TbDescription.Cursor = System.Windows.Forms.Cursors.Default
        Me.TbDescription.DmsDataControl = Nothing
        Me.TbDescription.IsModified = False
        Me.TbDescription.IsSage = False
        Me.TbDescription.Location = New System.Drawing.Point(300, 81)
        Me.TbDescription.MultiLine = True
        Me.TbDescription.MultiLineSeperator = "ü"
        Me.TbDescription.Name = "TbDescription"
        Me.TbDescription.Password = False
        Me.TbDescription.RecordName = "SMS"
        Me.TbDescription.SelectionStart = CType(0, Object)
        Me.TbDescription.Size = New System.Drawing.Size(501, 367)
        Me.TbDescription.Svmc = 0
        Me.TbDescription.TabIndex = 1
        Me.TbDescription.Type = DorleVo.DmsTextBox.DataType.CharC
        Me.TbDescription.Vmc = 0
        '
        'DeleteButton
        '
        Me.DeleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeleteButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteButton.Appearance.Options.UseFont = True
        Me.DeleteButton.DefaultButton = False
        Me.DeleteButton.DmsDataControl = Nothing
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteButton.Location = New System.Drawing.Point(105, 470)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(85, 23)
        Me.DeleteButton.TabIndex = 54
        Me.DeleteButton.Text = "Delete Template"
        Me.DeleteButton.UseVisualStyleBackColor = False
        '
        'frmSmsMessageNew
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1023, 522)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.AddLink)
        Me.Controls.Add(Me.TamplateDesc)
        Me.Controls.Add(Me.TamplateName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TamplatesList)
        Me.Controls.Add(Me.btnNewTemplate)
        Me.Controls.Add(Me.lblActiveTemplate)
        Me.Controls.Add(Me.LblExTemplates)
        Me.Controls.Add(Me.BtnSaveTemplate)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.LblAvailableFields)
        Me.Controls.Add(Me.TblAvailableFields)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TbDescription)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmSmsMessageNew.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmSmsMessageNew"
        Me.Text = "Sms Message"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.TbDescription, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.TblAvailableFields, 0)
        Me.Controls.SetChildIndex(Me.LblAvailableFields, 0)
        Me.Controls.SetChildIndex(Me.BtnOk, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.BtnSaveTemplate, 0)
        Me.Controls.SetChildIndex(Me.LblExTemplates, 0)
        Me.Controls.SetChildIndex(Me.lblActiveTemplate, 0)
        Me.Controls.SetChildIndex(Me.btnNewTemplate, 0)
        Me.Controls.SetChildIndex(Me.TamplatesList, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.TamplateName, 0)
        Me.Controls.SetChildIndex(Me.TamplateDesc, 0)
        Me.Controls.SetChildIndex(Me.AddLink, 0)
        Me.Controls.SetChildIndex(Me.DeleteButton, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
