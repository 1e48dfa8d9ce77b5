<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSMSConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSMSConfig))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.TabTopupHistory = New DevExpress.XtraTab.XtraTabPage()
        Me.TopUpReport = New DorleVo.DmsReport()
        Me.BtnClose = New DorleVo.DmsButton()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TabTopupHistory.SuspendLayout()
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
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(102, 38)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "SmsConfig"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(160, 26)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox1.Vmc = 1
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(12, 38)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(84, 13)
        Me.DmsLabel1.TabIndex = 3
        Me.DmsLabel1.Text = "Top-up Threshold"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(22, 82)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(74, 13)
        Me.DmsLabel2.TabIndex = 5
        Me.DmsLabel2.Text = "Top-up Amount"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(102, 82)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "SmsConfig"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(160, 26)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 4
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.DmsTextBox2.Vmc = 1
        Me.DmsTextBox2.WordWrap = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 126)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.TabTopupHistory
        Me.XtraTabControl1.Size = New System.Drawing.Size(657, 258)
        Me.XtraTabControl1.TabIndex = 7
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabTopupHistory})
        '
        'TabTopupHistory
        '
        Me.TabTopupHistory.Controls.Add(Me.TopUpReport)
        Me.TabTopupHistory.Name = "TabTopupHistory"
        Me.TabTopupHistory.Size = New System.Drawing.Size(651, 230)
        Me.TabTopupHistory.Text = "Top-up History"
        '
        'TopUpReport
        '
        Me.TopUpReport.AllowColumnMove = True
        Me.TopUpReport.AllowSort = True
        Me.TopUpReport.AllowUpdate = False
        Me.TopUpReport.AllowUpdateOnBlur = False
        Me.TopUpReport.AlternatingRows = False
        Me.TopUpReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.TopUpReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopUpReport.Appearance.Options.UseBorderColor = True
        Me.TopUpReport.Appearance.Options.UseFont = True
        Me.TopUpReport.AutoFilter = True
        Me.TopUpReport.CaptionHeight = 0
        Me.TopUpReport.CollapseColor = System.Drawing.Color.Empty
        Me.TopUpReport.ComboBoxSource = Nothing
        Me.TopUpReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.TopUpReport.DataMember = ""
        Me.TopUpReport.DataSource = Nothing
        Me.TopUpReport.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.TopUpReport.DmsDataControl = clsDmsData1
        Me.TopUpReport.ExpandColor = System.Drawing.Color.Empty
        Me.TopUpReport.ExportInProgress = False
        Me.TopUpReport.FetchRowStyles = False
        Me.TopUpReport.FilterBar = False
        Me.TopUpReport.GroupBar = False
        Me.TopUpReport.GroupByCaption = Nothing
        Me.TopUpReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Totals
        Me.TopUpReport.Heading = Nothing
        Me.TopUpReport.Location = New System.Drawing.Point(3, 3)
        Me.TopUpReport.LookupDataSource = Nothing
        Me.TopUpReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Home
        Me.TopUpReport.MarqueeStyle = Nothing
        Me.TopUpReport.MultiSelect = False
        Me.TopUpReport.Name = "TopUpReport"
        Me.TopUpReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TopUpReport.ScrollTrack = False
        Me.TopUpReport.ShowSelectedCell = True
        Me.TopUpReport.Size = New System.Drawing.Size(645, 224)
        Me.TopUpReport.SourceDataView = Nothing
        Me.TopUpReport.TabIndex = 8
        Me.TopUpReport.ToolTipController = Nothing
        Me.TopUpReport.WrapCellPointer = False
        '
        'BtnClose
        '
        Me.BtnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnClose.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnClose.Appearance.Options.UseBackColor = True
        Me.BtnClose.Appearance.Options.UseBorderColor = True
        Me.BtnClose.Appearance.Options.UseForeColor = True
        Me.BtnClose.Appearance.Options.UseTextOptions = True
        Me.BtnClose.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnClose.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.BtnClose.AppearanceHovered.Options.UseBackColor = True
        Me.BtnClose.AppearanceHovered.Options.UseForeColor = True
        Me.BtnClose.DefaultButton = False
        Me.BtnClose.DmsDataControl = Nothing
        Me.BtnClose.Location = New System.Drawing.Point(568, 390)
        Me.BtnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnClose.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(93, 35)
        Me.BtnClose.TabIndex = 8
        Me.BtnClose.Text = "Close"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'frmSMSConfig
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(677, 450)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSMSConfig.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmSMSConfig.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmSMSConfig"
        Me.Text = "SMS Config [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.XtraTabControl1, 0)
        Me.Controls.SetChildIndex(Me.BtnClose, 0)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.TabTopupHistory.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents XtraTabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabTopupHistory As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnClose As DorleVo.DmsButton
    Friend WithEvents TopUpReport As DorleVo.DmsReport
End Class
