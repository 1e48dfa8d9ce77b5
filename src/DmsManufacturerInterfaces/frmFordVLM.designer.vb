Imports DorleVo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmFordVLM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFordVLM))
        Dim DmsDataControl As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.VLMreport = New DorleVo.DmsReport()
        Me.btnBack = New DorleVo.DmsButton()
        Me.path = New System.Windows.Forms.Label()
        Me.LastStepPanel = New System.Windows.Forms.Panel()
        Me.CancelButton = New DorleVo.DmsButton()
        Me.CreateButton = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.PartsList = New DorleVo.DmsTable()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.CreatePickListButton = New DorleVo.DmsButton()
        Me.SetPriceTextBox = New DorleVo.DmsTextBox()
        Me.SetPriceLabel = New DorleVo.DmsLabel()
        Me.PartsPriceTextBox = New DorleVo.DmsTextBox()
        Me.PartsPriceLabel = New DorleVo.DmsLabel()
        Me.LastStepPanel.SuspendLayout()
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
        'VLMreport
        '
        Me.VLMreport.AllowColumnMove = True
        Me.VLMreport.AllowSort = True
        Me.VLMreport.AllowUpdate = False
        Me.VLMreport.AllowUpdateOnBlur = False
        Me.VLMreport.AlternatingRows = False
        Me.VLMreport.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VLMreport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.VLMreport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VLMreport.Appearance.Options.UseBackColor = True
        Me.VLMreport.Appearance.Options.UseBorderColor = True
        Me.VLMreport.Appearance.Options.UseFont = True
        Me.VLMreport.AutoFilter = True
        Me.VLMreport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VLMreport.CaptionHeight = 0
        Me.VLMreport.CollapseColor = System.Drawing.Color.Empty
        Me.VLMreport.ComboBoxSource = Nothing
        Me.VLMreport.Cursor = System.Windows.Forms.Cursors.Default
        Me.VLMreport.DataMember = ""
        Me.VLMreport.DataSource = Nothing
        Me.VLMreport.DataView = Nothing
        DmsDataControl.NoEvents = False
        DmsDataControl.OperatingSilent = False
        DmsDataControl.SessionId = ""
        Me.VLMreport.DmsDataControl = DmsDataControl
        Me.VLMreport.ExpandColor = System.Drawing.Color.Empty
        Me.VLMreport.ExportInProgress = False
        Me.VLMreport.FetchRowStyles = False
        Me.VLMreport.FilterBar = False
        Me.VLMreport.GroupBar = False
        Me.VLMreport.GroupByCaption = Nothing
        Me.VLMreport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowValuesBeforeText
        Me.VLMreport.Heading = Nothing
        Me.VLMreport.Location = New System.Drawing.Point(12, 34)
        Me.VLMreport.LookupDataSource = Nothing
        Me.VLMreport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Default
        Me.VLMreport.MarqueeStyle = Nothing
        Me.VLMreport.MultiSelect = False
        Me.VLMreport.Name = "VLMreport"
        Me.VLMreport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.VLMreport.ScrollTrack = False
        Me.VLMreport.ShowSelectedCell = True
        Me.VLMreport.Size = New System.Drawing.Size(601, 325)
        Me.VLMreport.SourceDataView = Nothing
        Me.VLMreport.TabIndex = 0
        Me.VLMreport.ToolTipController = Nothing
        Me.VLMreport.WrapCellPointer = False
        '
        'btnBack
        '
        Me.btnBack.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Appearance.Options.UseFont = True
        Me.btnBack.DefaultButton = False
        Me.btnBack.DmsDataControl = Nothing
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Location = New System.Drawing.Point(12, 365)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 8
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'path
        '
        Me.path.AutoSize = True
        Me.path.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.path.Location = New System.Drawing.Point(9, 15)
        Me.path.Name = "path"
        Me.path.Size = New System.Drawing.Size(45, 13)
        Me.path.TabIndex = 9
        Me.path.Text = "Label1"
        '
        'LastStepPanel
        '
        Me.LastStepPanel.Controls.Add(Me.CancelButton)
        Me.LastStepPanel.Controls.Add(Me.CreateButton)
        Me.LastStepPanel.Controls.Add(Me.DmsTextBox1)
        Me.LastStepPanel.Controls.Add(Me.DmsLabel2)
        Me.LastStepPanel.Controls.Add(Me.PartsList)
        Me.LastStepPanel.Controls.Add(Me.DmsLabel1)
        Me.LastStepPanel.Controls.Add(Me.CreatePickListButton)
        Me.LastStepPanel.Controls.Add(Me.SetPriceTextBox)
        Me.LastStepPanel.Controls.Add(Me.SetPriceLabel)
        Me.LastStepPanel.Controls.Add(Me.PartsPriceTextBox)
        Me.LastStepPanel.Controls.Add(Me.PartsPriceLabel)
        Me.LastStepPanel.Location = New System.Drawing.Point(12, 34)
        Me.LastStepPanel.Name = "LastStepPanel"
        Me.LastStepPanel.Size = New System.Drawing.Size(601, 354)
        Me.LastStepPanel.TabIndex = 10
        Me.LastStepPanel.Visible = False
        '
        'CancelButton
        '
        Me.CancelButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Appearance.Options.UseFont = True
        Me.CancelButton.DefaultButton = False
        Me.CancelButton.DmsDataControl = Nothing
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelButton.Location = New System.Drawing.Point(491, 323)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(94, 23)
        Me.CancelButton.TabIndex = 65
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'CreateButton
        '
        Me.CreateButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateButton.Appearance.Options.UseFont = True
        Me.CreateButton.DefaultButton = False
        Me.CreateButton.DmsDataControl = Nothing
        Me.CreateButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreateButton.Location = New System.Drawing.Point(362, 323)
        Me.CreateButton.Name = "CreateButton"
        Me.CreateButton.Size = New System.Drawing.Size(100, 23)
        Me.CreateButton.TabIndex = 64
        Me.CreateButton.Text = "Create Job Lines"
        Me.CreateButton.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 21
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(150, 274)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "VLMdata"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(67, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 63
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.CHR
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(20, 285)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(50, 13)
        Me.DmsLabel2.TabIndex = 62
        Me.DmsLabel2.Text = "Total Price"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'PartsList
        '
        Me.PartsList.AllowManualSort = False
        Me.PartsList.AllowMultiSelect = False
        Me.PartsList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PartsList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsList.Appearance.Options.UseFont = True
        Me.PartsList.Backcolor = System.Drawing.Color.Empty
        Me.PartsList.Checked = False
        Me.PartsList.Cols = 0
        Me.PartsList.ColumnAutoSize = True
        Me.PartsList.DmsDataControl = Nothing
        Me.PartsList.Location = New System.Drawing.Point(20, 29)
        Me.PartsList.Name = "PartsList"
        Me.PartsList.NoRefresh = False
        Me.PartsList.Size = New System.Drawing.Size(565, 131)
        Me.PartsList.TabIndex = 61
        Me.PartsList.TableStyle = DorleVo.DmsTable.Style.NoGrid
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(20, 10)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(57, 13)
        Me.DmsLabel1.TabIndex = 44
        Me.DmsLabel1.Text = "List of parts"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'CreatePickListButton
        '
        Me.CreatePickListButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreatePickListButton.Appearance.Options.UseFont = True
        Me.CreatePickListButton.DefaultButton = False
        Me.CreatePickListButton.DmsDataControl = Nothing
        Me.CreatePickListButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreatePickListButton.Location = New System.Drawing.Point(476, 170)
        Me.CreatePickListButton.Name = "CreatePickListButton"
        Me.CreatePickListButton.Size = New System.Drawing.Size(109, 23)
        Me.CreatePickListButton.TabIndex = 42
        Me.CreatePickListButton.Text = "Create Pick list"
        Me.CreatePickListButton.UseVisualStyleBackColor = False
        '
        'SetPriceTextBox
        '
        Me.SetPriceTextBox.AIPrompt = ""
        Me.SetPriceTextBox.Amc = 14
        Me.SetPriceTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPriceTextBox.Appearance.Options.UseFont = True
        Me.SetPriceTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SetPriceTextBox.DmsDataControl = Nothing
        Me.SetPriceTextBox.Enabled = False
        Me.SetPriceTextBox.IsModified = False
        Me.SetPriceTextBox.IsSage = False
        Me.SetPriceTextBox.Location = New System.Drawing.Point(150, 229)
        Me.SetPriceTextBox.MultiLine = False
        Me.SetPriceTextBox.MultiLineSeperator = "ü"
        Me.SetPriceTextBox.Name = "SetPriceTextBox"
        Me.SetPriceTextBox.Password = False
        Me.SetPriceTextBox.RecordName = "VLMdata"
        Me.SetPriceTextBox.SelectionStart = 0
        Me.SetPriceTextBox.Size = New System.Drawing.Size(67, 24)
        Me.SetPriceTextBox.Svmc = 0
        Me.SetPriceTextBox.TabIndex = 39
        Me.SetPriceTextBox.Type = DorleVo.DmsTextBox.DataType.CHR
        Me.SetPriceTextBox.Vmc = 0
        Me.SetPriceTextBox.WordWrap = False
        '
        'SetPriceLabel
        '
        Me.SetPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetPriceLabel.ImageAlign = Nothing
        Me.SetPriceLabel.Location = New System.Drawing.Point(21, 229)
        Me.SetPriceLabel.Name = "SetPriceLabel"
        Me.SetPriceLabel.Size = New System.Drawing.Size(102, 13)
        Me.SetPriceLabel.TabIndex = 38
        Me.SetPriceLabel.Text = "Labour Price (inc vat)"
        Me.SetPriceLabel.TextAlign = Nothing
        '
        'PartsPriceTextBox
        '
        Me.PartsPriceTextBox.AIPrompt = ""
        Me.PartsPriceTextBox.Amc = 15
        Me.PartsPriceTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsPriceTextBox.Appearance.Options.UseFont = True
        Me.PartsPriceTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PartsPriceTextBox.DmsDataControl = Nothing
        Me.PartsPriceTextBox.Enabled = False
        Me.PartsPriceTextBox.IsModified = False
        Me.PartsPriceTextBox.IsSage = False
        Me.PartsPriceTextBox.Location = New System.Drawing.Point(150, 180)
        Me.PartsPriceTextBox.MultiLine = False
        Me.PartsPriceTextBox.MultiLineSeperator = "ü"
        Me.PartsPriceTextBox.Name = "PartsPriceTextBox"
        Me.PartsPriceTextBox.Password = False
        Me.PartsPriceTextBox.RecordName = "VLMdata"
        Me.PartsPriceTextBox.SelectionStart = 0
        Me.PartsPriceTextBox.Size = New System.Drawing.Size(67, 24)
        Me.PartsPriceTextBox.Svmc = 0
        Me.PartsPriceTextBox.TabIndex = 37
        Me.PartsPriceTextBox.Type = DorleVo.DmsTextBox.DataType.CHR
        Me.PartsPriceTextBox.Vmc = 0
        Me.PartsPriceTextBox.WordWrap = False
        '
        'PartsPriceLabel
        '
        Me.PartsPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsPriceLabel.ImageAlign = Nothing
        Me.PartsPriceLabel.Location = New System.Drawing.Point(21, 180)
        Me.PartsPriceLabel.Name = "PartsPriceLabel"
        Me.PartsPriceLabel.Size = New System.Drawing.Size(51, 13)
        Me.PartsPriceLabel.TabIndex = 36
        Me.PartsPriceLabel.Text = "Parts Price"
        Me.PartsPriceLabel.TextAlign = Nothing
        '
        'frmFordVLM
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(655, 392)
        Me.ControlBox = False
        Me.Controls.Add(Me.LastStepPanel)
        Me.Controls.Add(Me.path)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.VLMreport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmFordVLM.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFordVLM"
        Me.Text = "Ford Vin Level Menu"
        Me.Controls.SetChildIndex(Me.VLMreport, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnBack, 0)
        Me.Controls.SetChildIndex(Me.path, 0)
        Me.Controls.SetChildIndex(Me.LastStepPanel, 0)
        Me.LastStepPanel.ResumeLayout(False)
        Me.LastStepPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents VLMreport As DorleVo.DmsReport
    Friend WithEvents btnBack As DorleVo.DmsButton
    Friend WithEvents path As Label
    Friend WithEvents LastStepPanel As Panel
    Friend WithEvents CreatePickListButton As DorleVo.DmsButton
    Friend WithEvents SetPriceTextBox As DorleVo.DmsTextBox
    Friend WithEvents SetPriceLabel As DorleVo.DmsLabel
    Friend WithEvents PartsPriceTextBox As DorleVo.DmsTextBox
    Friend WithEvents PartsPriceLabel As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents PartsList As DorleVo.DmsTable
    Friend WithEvents DmsTextBox1 As DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents CancelButton As DorleVo.DmsButton
    Friend WithEvents CreateButton As DorleVo.DmsButton
End Class
