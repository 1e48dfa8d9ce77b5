<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesSmsTemplateEditor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesSmsTemplateEditor))
        Me.AddLink = New DorleVo.DmsButton
        Me.TamplateDesc = New DorleVo.DmsTextBox
        Me.TamplateName = New DorleVo.DmsTextBox
        Me.Label2 = New DorleVo.DmsLabel
        Me.TamplatesList = New DorleVo.DmsReport
        Me.btnNewTemplate = New DorleVo.DmsButton
        Me.lblActiveTemplate = New DorleVo.DmsLabel
        Me.LblExTemplates = New DorleVo.DmsLabel
        Me.BtnSaveTemplate = New DorleVo.DmsButton
        Me.LblAvailableFields = New DorleVo.DmsLabel
        Me.TblAvailableFields = New DorleVo.DmsTable
        Me.btnCancel = New DorleVo.DmsButton
        Me.TbDescription = New DorleVo.DmsTextBox
        Me.Label1 = New DorleVo.DmsLabel
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 500)
        Me.StatusBar1.Size = New System.Drawing.Size(105, 0)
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
        'AddLink
        '
        Me.AddLink.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddLink.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddLink.Appearance.Options.UseFont = True
        Me.AddLink.DefaultButton = False
        Me.AddLink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddLink.Location = New System.Drawing.Point(333, 479)
        Me.AddLink.Name = "AddLink"
        Me.AddLink.Size = New System.Drawing.Size(84, 23)
        Me.AddLink.TabIndex = 68
        Me.AddLink.Text = "Add/Edit Link"
        Me.AddLink.UseVisualStyleBackColor = False
        Me.AddLink.Visible = False
        '
        'TamplateDesc
        '
        Me.TamplateDesc.Amc = 2
        Me.TamplateDesc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TamplateDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TamplateDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TamplateDesc.IsSage = False
        Me.TamplateDesc.Location = New System.Drawing.Point(484, 18)
        Me.TamplateDesc.MultiLine = False
        Me.TamplateDesc.MultiLineSeperator = "ü"
        Me.TamplateDesc.Name = "TamplateDesc"
        Me.TamplateDesc.Password = False
        Me.TamplateDesc.RecordName = "SMS"
        Me.TamplateDesc.SelectionStart = 0
        Me.TamplateDesc.Size = New System.Drawing.Size(562, 24)
        Me.TamplateDesc.Svmc = 0
        Me.TamplateDesc.TabIndex = 67
        Me.TamplateDesc.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TamplateDesc.Vmc = 1
        '
        'TamplateName
        '
        Me.TamplateName.Amc = 1
        Me.TamplateName.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TamplateName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TamplateName.IsSage = False
        Me.TamplateName.Location = New System.Drawing.Point(119, 18)
        Me.TamplateName.MultiLine = False
        Me.TamplateName.MultiLineSeperator = "ü"
        Me.TamplateName.Name = "TamplateName"
        Me.TamplateName.Password = False
        Me.TamplateName.RecordName = "SMS"
        Me.TamplateName.SelectionStart = 0
        Me.TamplateName.Size = New System.Drawing.Size(160, 24)
        Me.TamplateName.Svmc = 0
        Me.TamplateName.TabIndex = 66
        Me.TamplateName.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TamplateName.Vmc = 1
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(344, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Template Description"
        Me.Label2.TextAlign = Nothing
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
        Me.TamplatesList.CaptionHeight = 0
        Me.TamplatesList.CollapseColor = System.Drawing.Color.Empty
        Me.TamplatesList.Cursor = System.Windows.Forms.Cursors.Default
        Me.TamplatesList.DataMember = ""
        Me.TamplatesList.DataSource = Nothing
        Me.TamplatesList.DataView = Nothing
        Me.TamplatesList.DmsDataControl = Nothing
        Me.TamplatesList.ExpandColor = System.Drawing.Color.Empty
        Me.TamplatesList.FetchRowStyles = False
        Me.TamplatesList.FilterBar = False
        Me.TamplatesList.GroupBar = False
        Me.TamplatesList.GroupByCaption = Nothing
        Me.TamplatesList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Band
        Me.TamplatesList.Heading = Nothing
        Me.TamplatesList.Location = New System.Drawing.Point(19, 90)
        Me.TamplatesList.MainViewStyle = DorleVo.DmsReport.ViewStyles.View
        Me.TamplatesList.MarqueeStyle = Nothing
        Me.TamplatesList.MultiSelect = False
        Me.TamplatesList.Name = "TamplatesList"
        Me.TamplatesList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TamplatesList.ScrollTrack = False
        Me.TamplatesList.ShowSelectedCell = True
        Me.TamplatesList.Size = New System.Drawing.Size(294, 367)
        Me.TamplatesList.SourceDataView = Nothing
        Me.TamplatesList.TabIndex = 64
        Me.TamplatesList.ToolTipController = Nothing
        Me.TamplatesList.WrapCellPointer = False
        '
        'btnNewTemplate
        '
        Me.btnNewTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNewTemplate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewTemplate.Appearance.Options.UseFont = True
        Me.btnNewTemplate.DefaultButton = False
        Me.btnNewTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewTemplate.Location = New System.Drawing.Point(38, 479)
        Me.btnNewTemplate.Name = "btnNewTemplate"
        Me.btnNewTemplate.Size = New System.Drawing.Size(91, 23)
        Me.btnNewTemplate.TabIndex = 63
        Me.btnNewTemplate.Text = "New Template"
        Me.btnNewTemplate.UseVisualStyleBackColor = False
        '
        'lblActiveTemplate
        '
        Me.lblActiveTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblActiveTemplate.ImageAlign = Nothing
        Me.lblActiveTemplate.Location = New System.Drawing.Point(20, 20)
        Me.lblActiveTemplate.Name = "lblActiveTemplate"
        Me.lblActiveTemplate.Size = New System.Drawing.Size(74, 13)
        Me.lblActiveTemplate.TabIndex = 62
        Me.lblActiveTemplate.Text = "Template Name"
        Me.lblActiveTemplate.TextAlign = Nothing
        '
        'LblExTemplates
        '
        Me.LblExTemplates.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblExTemplates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblExTemplates.ImageAlign = Nothing
        Me.LblExTemplates.Location = New System.Drawing.Point(20, 64)
        Me.LblExTemplates.Name = "LblExTemplates"
        Me.LblExTemplates.Size = New System.Drawing.Size(49, 13)
        Me.LblExTemplates.TabIndex = 61
        Me.LblExTemplates.Text = "Templates"
        Me.LblExTemplates.TextAlign = Nothing
        '
        'BtnSaveTemplate
        '
        Me.BtnSaveTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnSaveTemplate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveTemplate.Appearance.Options.UseFont = True
        Me.BtnSaveTemplate.DefaultButton = False
        Me.BtnSaveTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSaveTemplate.Location = New System.Drawing.Point(203, 479)
        Me.BtnSaveTemplate.Name = "BtnSaveTemplate"
        Me.BtnSaveTemplate.Size = New System.Drawing.Size(92, 23)
        Me.BtnSaveTemplate.TabIndex = 60
        Me.BtnSaveTemplate.Text = "Save Template"
        Me.BtnSaveTemplate.UseVisualStyleBackColor = False
        '
        'LblAvailableFields
        '
        Me.LblAvailableFields.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblAvailableFields.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblAvailableFields.ImageAlign = Nothing
        Me.LblAvailableFields.Location = New System.Drawing.Point(870, 64)
        Me.LblAvailableFields.Name = "LblAvailableFields"
        Me.LblAvailableFields.Size = New System.Drawing.Size(73, 13)
        Me.LblAvailableFields.TabIndex = 58
        Me.LblAvailableFields.Text = "Available Fields"
        Me.LblAvailableFields.TextAlign = Nothing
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
        Me.TblAvailableFields.Location = New System.Drawing.Point(870, 90)
        Me.TblAvailableFields.Name = "TblAvailableFields"
        Me.TblAvailableFields.NoRefresh = False
        Me.TblAvailableFields.Size = New System.Drawing.Size(176, 367)
        Me.TblAvailableFields.TabIndex = 57
        Me.TblAvailableFields.TableStyle = DorleVo.DmsTable.Style.Row
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(908, 476)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 31)
        Me.btnCancel.TabIndex = 56
        Me.btnCancel.Text = "Close"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'TbDescription
        '
        Me.TbDescription.Amc = 7
        Me.TbDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbDescription.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TbDescription.Cursor = System.Windows.Forms.Cursors.Default
        Me.TbDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbDescription.IsSage = False
        Me.TbDescription.Location = New System.Drawing.Point(333, 90)
        Me.TbDescription.MultiLine = True
        Me.TbDescription.MultiLineSeperator = "ü"
        Me.TbDescription.Name = "TbDescription"
        Me.TbDescription.Password = False
        Me.TbDescription.RecordName = "SMS"
        Me.TbDescription.SelectionStart = 0
        Me.TbDescription.Size = New System.Drawing.Size(518, 367)
        Me.TbDescription.Svmc = 0
        Me.TbDescription.TabIndex = 55
        Me.TbDescription.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TbDescription.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(333, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Message"
        Me.Label1.TextAlign = Nothing
        '
        'frmSalesSmsTemplateEditor
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1069, 522)
        Me.Controls.Add(Me.AddLink)
        Me.Controls.Add(Me.TamplateDesc)
        Me.Controls.Add(Me.TamplateName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TamplatesList)
        Me.Controls.Add(Me.btnNewTemplate)
        Me.Controls.Add(Me.lblActiveTemplate)
        Me.Controls.Add(Me.LblExTemplates)
        Me.Controls.Add(Me.BtnSaveTemplate)
        Me.Controls.Add(Me.LblAvailableFields)
        Me.Controls.Add(Me.TblAvailableFields)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TbDescription)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSalesSmsTemplateEditor"
        Me.Text = "Sms Template Editor"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.TbDescription, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.TblAvailableFields, 0)
        Me.Controls.SetChildIndex(Me.LblAvailableFields, 0)
        Me.Controls.SetChildIndex(Me.BtnSaveTemplate, 0)
        Me.Controls.SetChildIndex(Me.LblExTemplates, 0)
        Me.Controls.SetChildIndex(Me.lblActiveTemplate, 0)
        Me.Controls.SetChildIndex(Me.btnNewTemplate, 0)
        Me.Controls.SetChildIndex(Me.TamplatesList, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.TamplateName, 0)
        Me.Controls.SetChildIndex(Me.TamplateDesc, 0)
        Me.Controls.SetChildIndex(Me.AddLink, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AddLink As DorleVo.DmsButton
    Friend WithEvents TamplateDesc As DorleVo.DmsTextBox
    Friend WithEvents TamplateName As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents TamplatesList As DorleVo.DmsReport
    Friend WithEvents btnNewTemplate As DorleVo.DmsButton
    Friend WithEvents lblActiveTemplate As DorleVo.DmsLabel
    Friend WithEvents LblExTemplates As DorleVo.DmsLabel
    Friend WithEvents BtnSaveTemplate As DorleVo.DmsButton
    Friend WithEvents LblAvailableFields As DorleVo.DmsLabel
    Friend WithEvents TblAvailableFields As DorleVo.DmsTable
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents TbDescription As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
End Class
