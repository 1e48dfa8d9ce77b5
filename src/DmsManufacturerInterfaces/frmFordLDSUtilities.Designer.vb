<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFordLDSUtilities
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents btnDelete As DorleVo.DmsButton

    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents EmailToLabel As DorleVo.DmsLabel
    Friend WithEvents EmailToTextBox As DorleVo.DmsTextBox
    Friend WithEvents SubmitLabourCodeButton As DorleVo.DmsButton
    Friend WithEvents EmailFromTextBox As DorleVo.DmsTextBox
    Friend WithEvents EmailFromLabel As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFordLDSUtilities))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.UpdateErrorsReport = New DorleVo.DmsReport()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.EmailFromTextBox = New DorleVo.DmsTextBox()
        Me.EmailFromLabel = New DorleVo.DmsLabel()
        Me.SubmitLabourCodeButton = New DorleVo.DmsButton()
        Me.EmailToTextBox = New DorleVo.DmsTextBox()
        Me.EmailToLabel = New DorleVo.DmsLabel()
        Me.btnDelete = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 737)
        Me.StatusBar1.Size = New System.Drawing.Size(1179, 24)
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
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(12, 21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(1150, 519)
        Me.TabControl1.TabIndex = 2
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1, Me.TabPage2})
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.UpdateErrorsReport)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1144, 491)
        Me.TabPage2.Text = "LDS Update Errors Report"
        '
        'UpdateErrorsReport
        '
        Me.UpdateErrorsReport.AllowColumnMove = False
        Me.UpdateErrorsReport.AllowSort = True
        Me.UpdateErrorsReport.AllowUpdate = False
        Me.UpdateErrorsReport.AllowUpdateOnBlur = False
        Me.UpdateErrorsReport.AlternatingRows = False
        Me.UpdateErrorsReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.UpdateErrorsReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateErrorsReport.Appearance.Options.UseFont = True
        Me.UpdateErrorsReport.AutoFilter = True
        Me.UpdateErrorsReport.AutoScroll = True
        Me.UpdateErrorsReport.AutoSize = True
        Me.UpdateErrorsReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UpdateErrorsReport.CaptionHeight = 17
        Me.UpdateErrorsReport.CollapseColor = System.Drawing.Color.Black
        Me.UpdateErrorsReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.UpdateErrorsReport.DataMember = ""
        Me.UpdateErrorsReport.DataSource = Nothing
        Me.UpdateErrorsReport.DataView = Nothing
        Me.UpdateErrorsReport.DmsDataControl = Nothing
        Me.UpdateErrorsReport.ExpandColor = System.Drawing.Color.Black
        Me.UpdateErrorsReport.FetchRowStyles = True
        Me.UpdateErrorsReport.FilterBar = False
        Me.UpdateErrorsReport.GroupBar = False
        Me.UpdateErrorsReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.UpdateErrorsReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowOnExpand
        Me.UpdateErrorsReport.Heading = "Report"
        Me.UpdateErrorsReport.Location = New System.Drawing.Point(6, 3)
        Me.UpdateErrorsReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.UpdateErrorsReport.MarqueeStyle = Nothing
        Me.UpdateErrorsReport.MultiSelect = False
        Me.UpdateErrorsReport.Name = "UpdateErrorsReport"
        Me.UpdateErrorsReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.UpdateErrorsReport.ScrollTrack = False
        Me.UpdateErrorsReport.ShowSelectedCell = True
        Me.UpdateErrorsReport.Size = New System.Drawing.Size(1135, 484)
        Me.UpdateErrorsReport.SourceDataView = Nothing
        Me.UpdateErrorsReport.TabIndex = 3
        Me.UpdateErrorsReport.ToolTipController = Nothing
        Me.UpdateErrorsReport.WrapCellPointer = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DmsLookup1)
        Me.TabPage1.Controls.Add(Me.DmsLabel1)
        Me.TabPage1.Controls.Add(Me.EmailFromTextBox)
        Me.TabPage1.Controls.Add(Me.EmailFromLabel)
        Me.TabPage1.Controls.Add(Me.SubmitLabourCodeButton)
        Me.TabPage1.Controls.Add(Me.EmailToTextBox)
        Me.TabPage1.Controls.Add(Me.EmailToLabel)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1144, 491)
        Me.TabPage1.Text = "Settings"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "LdsDefaults"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(196, 136)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "6"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(285, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 27
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(37, 136)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(99, 13)
        Me.DmsLabel1.TabIndex = 26
        Me.DmsLabel1.Text = "Default Sales Person"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'EmailFromTextBox
        '
        Me.EmailFromTextBox.Amc = 2
        Me.EmailFromTextBox.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.EmailFromTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailFromTextBox.Appearance.Options.UseBorderColor = True
        Me.EmailFromTextBox.Appearance.Options.UseFont = True
        Me.EmailFromTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.EmailFromTextBox.DmsDataControl = Nothing
        Me.EmailFromTextBox.IsModified = False
        Me.EmailFromTextBox.IsSage = False
        Me.EmailFromTextBox.Location = New System.Drawing.Point(196, 92)
        Me.EmailFromTextBox.MultiLine = False
        Me.EmailFromTextBox.MultiLineSeperator = "ü"
        Me.EmailFromTextBox.Name = "EmailFromTextBox"
        Me.EmailFromTextBox.Password = False
        Me.EmailFromTextBox.RecordName = "LdsDefaults"
        Me.EmailFromTextBox.SelectionStart = 0
        Me.EmailFromTextBox.Size = New System.Drawing.Size(285, 24)
        Me.EmailFromTextBox.Svmc = 0
        Me.EmailFromTextBox.TabIndex = 25
        Me.EmailFromTextBox.Type = DorleVo.DmsTextBox.DataType.cdtUndefined
        Me.EmailFromTextBox.Vmc = 3
        '
        'EmailFromLabel
        '
        Me.EmailFromLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EmailFromLabel.ImageAlign = Nothing
        Me.EmailFromLabel.Location = New System.Drawing.Point(37, 92)
        Me.EmailFromLabel.Name = "EmailFromLabel"
        Me.EmailFromLabel.Size = New System.Drawing.Size(139, 13)
        Me.EmailFromLabel.TabIndex = 24
        Me.EmailFromLabel.Text = "Email Lead Notifications From"
        Me.EmailFromLabel.TextAlign = Nothing
        '
        'SubmitLabourCodeButton
        '
        Me.SubmitLabourCodeButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitLabourCodeButton.Appearance.Options.UseFont = True
        Me.SubmitLabourCodeButton.DefaultButton = False
        Me.SubmitLabourCodeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SubmitLabourCodeButton.Location = New System.Drawing.Point(196, 187)
        Me.SubmitLabourCodeButton.Name = "SubmitLabourCodeButton"
        Me.SubmitLabourCodeButton.Size = New System.Drawing.Size(109, 23)
        Me.SubmitLabourCodeButton.TabIndex = 23
        Me.SubmitLabourCodeButton.Text = "Submit"
        Me.SubmitLabourCodeButton.UseVisualStyleBackColor = False
        '
        'EmailToTextBox
        '
        Me.EmailToTextBox.Amc = 2
        Me.EmailToTextBox.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.EmailToTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailToTextBox.Appearance.Options.UseBorderColor = True
        Me.EmailToTextBox.Appearance.Options.UseFont = True
        Me.EmailToTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.EmailToTextBox.DmsDataControl = Nothing
        Me.EmailToTextBox.IsModified = False
        Me.EmailToTextBox.IsSage = False
        Me.EmailToTextBox.Location = New System.Drawing.Point(196, 49)
        Me.EmailToTextBox.MultiLine = False
        Me.EmailToTextBox.MultiLineSeperator = "ü"
        Me.EmailToTextBox.Name = "EmailToTextBox"
        Me.EmailToTextBox.Password = False
        Me.EmailToTextBox.RecordName = "LdsDefaults"
        Me.EmailToTextBox.SelectionStart = 0
        Me.EmailToTextBox.Size = New System.Drawing.Size(285, 24)
        Me.EmailToTextBox.Svmc = 0
        Me.EmailToTextBox.TabIndex = 16
        Me.EmailToTextBox.Type = DorleVo.DmsTextBox.DataType.cdtUndefined
        Me.EmailToTextBox.Vmc = 2
        '
        'EmailToLabel
        '
        Me.EmailToLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EmailToLabel.ImageAlign = Nothing
        Me.EmailToLabel.Location = New System.Drawing.Point(37, 49)
        Me.EmailToLabel.Name = "EmailToLabel"
        Me.EmailToLabel.Size = New System.Drawing.Size(127, 13)
        Me.EmailToLabel.TabIndex = 15
        Me.EmailToLabel.Text = "Email Lead Notifications To"
        Me.EmailToLabel.TextAlign = Nothing
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(13, 557)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(150, 23)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "Delete from Report"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'frmFordLDSUtilities
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 761)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmFordLDSUtilities"
        Me.Text = "frmFordLDSUtilities"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents UpdateErrorsReport As DorleVo.DmsReport
End Class
