<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesTriggerSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesTriggerSetup))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TriggerCheckBox = New System.Windows.Forms.CheckBox()
        Me.TriggerReport = New DorleVo.DmsReport()
        Me.btnNew = New DorleVo.DmsButton()
        Me.btnUpdate = New DorleVo.DmsButton()
        Me.DmsLookupTrigger = New DorleVo.DmsLookup()
        Me.TriggerNameLabel = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.CancelButton = New DorleVo.DmsButton()
        Me.EmailTextBox = New DorleVo.DmsTextBox()
        Me.EmailLabel = New DorleVo.DmsLabel()
        Me.SmsNameBox = New System.Windows.Forms.TextBox()
        Me.BtnBrowse = New DorleVo.DmsButton()
        Me.TriggerPanel = New System.Windows.Forms.Panel()
        Me.TurnOnCheckBox = New System.Windows.Forms.CheckBox()
        Me.BtnDelete = New DorleVo.DmsButton()
        Me.TriggerPanel.SuspendLayout()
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
        'TriggerCheckBox
        '
        Me.TriggerCheckBox.AutoSize = True
        Me.TriggerCheckBox.Location = New System.Drawing.Point(12, 2)
        Me.TriggerCheckBox.Name = "TriggerCheckBox"
        Me.TriggerCheckBox.Size = New System.Drawing.Size(102, 17)
        Me.TriggerCheckBox.TabIndex = 71
        Me.TriggerCheckBox.Text = "Activate triggers"
        Me.TriggerCheckBox.UseVisualStyleBackColor = True
        '
        'TriggerReport
        '
        Me.TriggerReport.AllowColumnMove = True
        Me.TriggerReport.AllowSort = True
        Me.TriggerReport.AllowUpdate = False
        Me.TriggerReport.AllowUpdateOnBlur = False
        Me.TriggerReport.AlternatingRows = False
        Me.TriggerReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TriggerReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.TriggerReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerReport.Appearance.Options.UseBorderColor = True
        Me.TriggerReport.Appearance.Options.UseFont = True
        Me.TriggerReport.AutoFilter = True
        Me.TriggerReport.CaptionHeight = 0
        Me.TriggerReport.CollapseColor = System.Drawing.Color.Empty
        Me.TriggerReport.ComboBoxSource = Nothing
        Me.TriggerReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.TriggerReport.DataMember = ""
        Me.TriggerReport.DataSource = Nothing
        Me.TriggerReport.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.TriggerReport.DmsDataControl = DmsData1
        Me.TriggerReport.ExpandColor = System.Drawing.Color.Empty
        Me.TriggerReport.ExportInProgress = False
        Me.TriggerReport.FetchRowStyles = False
        Me.TriggerReport.FilterBar = False
        Me.TriggerReport.GroupBar = False
        Me.TriggerReport.GroupByCaption = Nothing
        Me.TriggerReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.DisplayText
        Me.TriggerReport.Heading = Nothing
        Me.TriggerReport.Location = New System.Drawing.Point(12, 25)
        Me.TriggerReport.LookupDataSource = Nothing
        Me.TriggerReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.InfoMode
        Me.TriggerReport.MarqueeStyle = Nothing
        Me.TriggerReport.MultiSelect = False
        Me.TriggerReport.Name = "TriggerReport"
        Me.TriggerReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TriggerReport.ScrollTrack = False
        Me.TriggerReport.ShowSelectedCell = True
        Me.TriggerReport.Size = New System.Drawing.Size(479, 517)
        Me.TriggerReport.SourceDataView = Nothing
        Me.TriggerReport.TabIndex = 2
        Me.TriggerReport.ToolTipController = Nothing
        Me.TriggerReport.Visible = False
        Me.TriggerReport.WrapCellPointer = False
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Appearance.Options.UseFont = True
        Me.btnNew.DefaultButton = False
        Me.btnNew.DmsDataControl = Nothing
        Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNew.Location = New System.Drawing.Point(497, 25)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 23)
        Me.btnNew.TabIndex = 68
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = False
        Me.btnNew.Visible = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.DefaultButton = False
        Me.btnUpdate.DmsDataControl = Nothing
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(316, 440)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 69
        Me.btnUpdate.Text = "Save"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'DmsLookupTrigger
        '
        Me.DmsLookupTrigger.AllowCreate = False
        Me.DmsLookupTrigger.Amc = 1
        Me.DmsLookupTrigger.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookupTrigger.Appearance.Options.UseFont = True
        Me.DmsLookupTrigger.DefaultValue = "1"
        Me.DmsLookupTrigger.Description = Nothing
        Me.DmsLookupTrigger.DmsDataControl = Nothing
        Me.DmsLookupTrigger.DmsRecordName = "New.Trigger"
        Me.DmsLookupTrigger.IsCompany = False
        Me.DmsLookupTrigger.Location = New System.Drawing.Point(15, 32)
        Me.DmsLookupTrigger.LookupAmc = "1"
        Me.DmsLookupTrigger.LookupFileName = "DMS.TEXT"
        Me.DmsLookupTrigger.LookupItemName = "ENQUIRY.TRIGGER.TYPE"
        Me.DmsLookupTrigger.Name = "DmsLookupTrigger"
        Me.DmsLookupTrigger.Size = New System.Drawing.Size(179, 23)
        Me.DmsLookupTrigger.Svmc = 0
        Me.DmsLookupTrigger.TabIndex = 158
        Me.DmsLookupTrigger.Value = Nothing
        Me.DmsLookupTrigger.Vmc = 0
        '
        'TriggerNameLabel
        '
        Me.TriggerNameLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TriggerNameLabel.ImageAlign = Nothing
        Me.TriggerNameLabel.Location = New System.Drawing.Point(15, 13)
        Me.TriggerNameLabel.Name = "TriggerNameLabel"
        Me.TriggerNameLabel.Size = New System.Drawing.Size(34, 13)
        Me.TriggerNameLabel.TabIndex = 159
        Me.TriggerNameLabel.Text = "Trigger"
        Me.TriggerNameLabel.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(15, 71)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(69, 13)
        Me.DmsLabel1.TabIndex = 161
        Me.DmsLabel1.Text = "Message Type"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(15, 193)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(116, 13)
        Me.DmsLabel2.TabIndex = 163
        Me.DmsLabel2.Text = "Where to send message"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 2
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "New.Trigger"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(15, 90)
        Me.DmsLookup1.LookupAmc = "2"
        Me.DmsLookup1.LookupFileName = "DMS.TEXT"
        Me.DmsLookup1.LookupItemName = "ENQUIRY.TRIGGER.TYPE"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(179, 23)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 164
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 3
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.DefaultValue = "1"
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "New.Trigger"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(15, 213)
        Me.DmsLookup2.LookupAmc = "3"
        Me.DmsLookup2.LookupFileName = "DMS.TEXT"
        Me.DmsLookup2.LookupItemName = "ENQUIRY.TRIGGER.TYPE"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(153, 23)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 165
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'CancelButton
        '
        Me.CancelButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Appearance.Options.UseFont = True
        Me.CancelButton.DefaultButton = False
        Me.CancelButton.DmsDataControl = Nothing
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelButton.Location = New System.Drawing.Point(3, 440)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelButton.TabIndex = 166
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Amc = 4
        Me.EmailTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.EmailTextBox.DmsDataControl = Nothing
        Me.EmailTextBox.IsModified = False
        Me.EmailTextBox.IsSage = False
        Me.EmailTextBox.Location = New System.Drawing.Point(15, 271)
        Me.EmailTextBox.MultiLine = False
        Me.EmailTextBox.MultiLineSeperator = Global.Microsoft.VisualBasic.ChrW(252)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Password = False
        Me.EmailTextBox.RecordName = "New.Trigger"
        Me.EmailTextBox.SelectionStart = 0
        Me.EmailTextBox.Size = New System.Drawing.Size(279, 26)
        Me.EmailTextBox.Svmc = 0
        Me.EmailTextBox.TabIndex = 167
        Me.EmailTextBox.Type = DorleVo.DmsTextBox.DataType.FreeText
        Me.EmailTextBox.Visible = False
        Me.EmailTextBox.Vmc = 0
        '
        'EmailLabel
        '
        Me.EmailLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EmailLabel.ImageAlign = Nothing
        Me.EmailLabel.Location = New System.Drawing.Point(15, 252)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(379, 13)
        Me.EmailLabel.TabIndex = 168
        Me.EmailLabel.Text = "Email address/Mobile number of staff memeber (can be separate by comma "","")"
        Me.EmailLabel.TextAlign = Nothing
        Me.EmailLabel.Visible = False
        '
        'SmsNameBox
        '
        Me.SmsNameBox.Location = New System.Drawing.Point(15, 143)
        Me.SmsNameBox.Name = "SmsNameBox"
        Me.SmsNameBox.Size = New System.Drawing.Size(279, 20)
        Me.SmsNameBox.TabIndex = 169
        '
        'BtnBrowse
        '
        Me.BtnBrowse.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBrowse.Appearance.Options.UseFont = True
        Me.BtnBrowse.DefaultButton = False
        Me.BtnBrowse.DmsDataControl = Nothing
        Me.BtnBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBrowse.Location = New System.Drawing.Point(300, 143)
        Me.BtnBrowse.Name = "BtnBrowse"
        Me.BtnBrowse.Size = New System.Drawing.Size(56, 23)
        Me.BtnBrowse.TabIndex = 170
        Me.BtnBrowse.Text = "Browse"
        Me.BtnBrowse.UseVisualStyleBackColor = False
        '
        'TriggerPanel
        '
        Me.TriggerPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TriggerPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TriggerPanel.Controls.Add(Me.TurnOnCheckBox)
        Me.TriggerPanel.Controls.Add(Me.BtnBrowse)
        Me.TriggerPanel.Controls.Add(Me.SmsNameBox)
        Me.TriggerPanel.Controls.Add(Me.EmailLabel)
        Me.TriggerPanel.Controls.Add(Me.EmailTextBox)
        Me.TriggerPanel.Controls.Add(Me.CancelButton)
        Me.TriggerPanel.Controls.Add(Me.DmsLookup2)
        Me.TriggerPanel.Controls.Add(Me.DmsLookup1)
        Me.TriggerPanel.Controls.Add(Me.DmsLabel2)
        Me.TriggerPanel.Controls.Add(Me.DmsLabel1)
        Me.TriggerPanel.Controls.Add(Me.TriggerNameLabel)
        Me.TriggerPanel.Controls.Add(Me.DmsLookupTrigger)
        Me.TriggerPanel.Controls.Add(Me.btnUpdate)
        Me.TriggerPanel.Location = New System.Drawing.Point(595, 25)
        Me.TriggerPanel.Name = "TriggerPanel"
        Me.TriggerPanel.Size = New System.Drawing.Size(396, 517)
        Me.TriggerPanel.TabIndex = 70
        Me.TriggerPanel.Visible = False
        '
        'TurnOnCheckBox
        '
        Me.TurnOnCheckBox.AutoSize = True
        Me.TurnOnCheckBox.Checked = True
        Me.TurnOnCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TurnOnCheckBox.Location = New System.Drawing.Point(15, 324)
        Me.TurnOnCheckBox.Name = "TurnOnCheckBox"
        Me.TurnOnCheckBox.Size = New System.Drawing.Size(63, 17)
        Me.TurnOnCheckBox.TabIndex = 171
        Me.TurnOnCheckBox.Text = "Turn on"
        Me.TurnOnCheckBox.UseVisualStyleBackColor = True
        '
        'BtnDelete
        '
        Me.BtnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Appearance.Options.UseFont = True
        Me.BtnDelete.DefaultButton = False
        Me.BtnDelete.DmsDataControl = Nothing
        Me.BtnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDelete.Location = New System.Drawing.Point(497, 97)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(75, 23)
        Me.BtnDelete.TabIndex = 72
        Me.BtnDelete.Text = "&Delete"
        Me.BtnDelete.UseVisualStyleBackColor = False
        Me.BtnDelete.Visible = False
        '
        'frmSalesTriggerSetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1076, 554)
        Me.Controls.Add(Me.BtnDelete)
        Me.Controls.Add(Me.TriggerCheckBox)
        Me.Controls.Add(Me.TriggerPanel)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.TriggerReport)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSalesTriggerSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmSalesTriggerSetup"
        Me.Text = "Sales Trigger Setup"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TriggerReport, 0)
        Me.Controls.SetChildIndex(Me.btnNew, 0)
        Me.Controls.SetChildIndex(Me.TriggerPanel, 0)
        Me.Controls.SetChildIndex(Me.TriggerCheckBox, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.BtnDelete, 0)
        Me.TriggerPanel.ResumeLayout(False)
        Me.TriggerPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TriggerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TriggerReport As DorleVo.DmsReport
    Friend WithEvents btnNew As DorleVo.DmsButton
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents DmsLookupTrigger As DorleVo.DmsLookup
    Friend WithEvents TriggerNameLabel As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents CancelButton As DorleVo.DmsButton
    Friend WithEvents EmailTextBox As DorleVo.DmsTextBox
    Friend WithEvents EmailLabel As DorleVo.DmsLabel
    Friend WithEvents SmsNameBox As System.Windows.Forms.TextBox
    Friend WithEvents BtnBrowse As DorleVo.DmsButton
    Friend WithEvents TriggerPanel As System.Windows.Forms.Panel
    Friend WithEvents TurnOnCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BtnDelete As DorleVo.DmsButton
End Class
