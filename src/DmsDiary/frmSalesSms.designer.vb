<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesSms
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesSms))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptSelectTemplate = New DorleVo.DmsReport()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.btnSend = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.ddlSmsNo = New DorleVo.DmsLookup()
        Me.lblSmsNo = New DorleVo.DmsLabel()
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
        'rptSelectTemplate
        '
        Me.rptSelectTemplate.AllowColumnMove = True
        Me.rptSelectTemplate.AllowSort = True
        Me.rptSelectTemplate.AllowUpdate = False
        Me.rptSelectTemplate.AllowUpdateOnBlur = False
        Me.rptSelectTemplate.AlternatingRows = False
        Me.rptSelectTemplate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptSelectTemplate.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptSelectTemplate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSelectTemplate.Appearance.Options.UseBorderColor = True
        Me.rptSelectTemplate.Appearance.Options.UseFont = True
        Me.rptSelectTemplate.AutoFilter = True
        Me.rptSelectTemplate.CacheResults = False
        Me.rptSelectTemplate.CaptionHeight = 0
        Me.rptSelectTemplate.CollapseColor = System.Drawing.Color.Empty
        Me.rptSelectTemplate.ComboBoxSource = Nothing
        Me.rptSelectTemplate.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSelectTemplate.DataMember = ""
        Me.rptSelectTemplate.DataSource = Nothing
        Me.rptSelectTemplate.DataView = Nothing
        Me.rptSelectTemplate.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.rptSelectTemplate.DmsDataControl = clsDmsData1
        Me.rptSelectTemplate.ExpandColor = System.Drawing.Color.Empty
        Me.rptSelectTemplate.ExportInProgress = False
        Me.rptSelectTemplate.FetchRowStyles = False
        Me.rptSelectTemplate.FilterBar = False
        Me.rptSelectTemplate.GroupBar = False
        Me.rptSelectTemplate.GroupByCaption = Nothing
        Me.rptSelectTemplate.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Off
        Me.rptSelectTemplate.Heading = Nothing
        Me.rptSelectTemplate.Location = New System.Drawing.Point(400, 9)
        Me.rptSelectTemplate.LookupDataSource = Nothing
        Me.rptSelectTemplate.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptSelectTemplate.MarqueeStyle = Nothing
        Me.rptSelectTemplate.MultiSelect = False
        Me.rptSelectTemplate.Name = "rptSelectTemplate"
        Me.rptSelectTemplate.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSelectTemplate.ScrollTrack = False
        Me.rptSelectTemplate.ShowSelectedCell = True
        Me.rptSelectTemplate.Size = New System.Drawing.Size(178, 269)
        Me.rptSelectTemplate.SourceDataView = Nothing
        Me.rptSelectTemplate.TabIndex = 2
        Me.rptSelectTemplate.ToolTipController = Nothing
        Me.rptSelectTemplate.WrapCellPointer = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(9, 9)
        Me.DmsTextBox1.MultiLine = True
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "SendSms"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(385, 269)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 3
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.dtText
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSend.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSend.Appearance.Options.UseBackColor = True
        Me.btnSend.Appearance.Options.UseFont = True
        Me.btnSend.Appearance.Options.UseForeColor = True
        Me.btnSend.DefaultButton = False
        Me.btnSend.DmsDataControl = Nothing
        Me.btnSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSend.Location = New System.Drawing.Point(495, 284)
        Me.btnSend.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(80, 24)
        Me.btnSend.TabIndex = 25
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(400, 284)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'ddlSmsNo
        '
        Me.ddlSmsNo.AllowCreate = False
        Me.ddlSmsNo.Amc = 1
        Me.ddlSmsNo.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ddlSmsNo.Appearance.Options.UseFont = True
        Me.ddlSmsNo.CacheResults = False
        Me.ddlSmsNo.DefaultValue = "1"
        Me.ddlSmsNo.Description = Nothing
        Me.ddlSmsNo.DmsDataControl = Nothing
        Me.ddlSmsNo.DmsRecordName = "tel"
        Me.ddlSmsNo.IsCompany = False
        Me.ddlSmsNo.Location = New System.Drawing.Point(105, 284)
        Me.ddlSmsNo.LookupAmc = "0"
        Me.ddlSmsNo.LookupData = ""
        Me.ddlSmsNo.LookupFileName = "PROFILE.TABLES"
        Me.ddlSmsNo.LookupItemName = Nothing
        Me.ddlSmsNo.Name = "ddlSmsNo"
        Me.ddlSmsNo.Size = New System.Drawing.Size(267, 24)
        Me.ddlSmsNo.Svmc = 0
        Me.ddlSmsNo.TabIndex = 27
        Me.ddlSmsNo.Value = Nothing
        Me.ddlSmsNo.Vmc = 0
        '
        'lblSmsNo
        '
        Me.lblSmsNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSmsNo.ImageAlign = Nothing
        Me.lblSmsNo.Location = New System.Drawing.Point(12, 289)
        Me.lblSmsNo.Name = "lblSmsNo"
        Me.lblSmsNo.Size = New System.Drawing.Size(60, 13)
        Me.lblSmsNo.TabIndex = 28
        Me.lblSmsNo.Text = "SMS Number"
        Me.lblSmsNo.TextAlign = Nothing
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        '
        'frmSalesSms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(587, 348)
        Me.Controls.Add(Me.lblSmsNo)
        Me.Controls.Add(Me.ddlSmsNo)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.rptSelectTemplate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmSalesSms.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSalesSms.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmSalesSms"
        Me.Text = "Send Sms [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.rptSelectTemplate, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.btnSend, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.ddlSmsNo, 0)
        Me.Controls.SetChildIndex(Me.lblSmsNo, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rptSelectTemplate As DorleVo.DmsReport
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnSend As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents ddlSmsNo As DorleVo.DmsLookup
    Friend WithEvents lblSmsNo As DorleVo.DmsLabel
End Class
