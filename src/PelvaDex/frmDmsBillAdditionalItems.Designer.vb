<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsBillAdditionalItems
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsBillAdditionalItems))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsGroupControl1 = New DorleVo.DmsGroupControl()
        Me.btnInvoice = New DorleVo.DmsButton()
        Me.btnReport = New DorleVo.DmsButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsGroupControl2 = New DorleVo.DmsGroupControl()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.DmsButton1 = New DorleVo.DmsButton()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl1.SuspendLayout()
        CType(Me.DmsGroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl2.SuspendLayout()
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
        'DmsGroupControl1
        '
        Me.DmsGroupControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.DmsGroupControl1.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl1.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl1.Controls.Add(Me.btnInvoice)
        Me.DmsGroupControl1.Controls.Add(Me.btnReport)
        Me.DmsGroupControl1.Controls.Add(Me.DmsTextBox2)
        Me.DmsGroupControl1.Controls.Add(Me.DmsTextBox1)
        Me.DmsGroupControl1.Controls.Add(Me.DmsLabel2)
        Me.DmsGroupControl1.Controls.Add(Me.DmsLabel1)
        Me.DmsGroupControl1.Location = New System.Drawing.Point(8, 12)
        Me.DmsGroupControl1.Name = "DmsGroupControl1"
        Me.DmsGroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl1.Size = New System.Drawing.Size(1084, 100)
        Me.DmsGroupControl1.TabIndex = 2
        Me.DmsGroupControl1.Text = "Details"
        '
        'btnInvoice
        '
        Me.btnInvoice.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnInvoice.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnInvoice.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnInvoice.Appearance.Options.UseBackColor = True
        Me.btnInvoice.Appearance.Options.UseBorderColor = True
        Me.btnInvoice.Appearance.Options.UseForeColor = True
        Me.btnInvoice.Appearance.Options.UseTextOptions = True
        Me.btnInvoice.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnInvoice.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnInvoice.AppearanceHovered.Options.UseBackColor = True
        Me.btnInvoice.AppearanceHovered.Options.UseForeColor = True
        Me.btnInvoice.DefaultButton = False
        Me.btnInvoice.DmsDataControl = Nothing
        Me.btnInvoice.Enabled = False
        Me.btnInvoice.Location = New System.Drawing.Point(758, 45)
        Me.btnInvoice.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnInvoice.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnInvoice.Name = "btnInvoice"
        Me.btnInvoice.Size = New System.Drawing.Size(94, 29)
        Me.btnInvoice.TabIndex = 5
        Me.btnInvoice.Text = "Invoice"
        Me.btnInvoice.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnReport.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnReport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnReport.Appearance.Options.UseBackColor = True
        Me.btnReport.Appearance.Options.UseBorderColor = True
        Me.btnReport.Appearance.Options.UseForeColor = True
        Me.btnReport.Appearance.Options.UseTextOptions = True
        Me.btnReport.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnReport.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnReport.AppearanceHovered.Options.UseBackColor = True
        Me.btnReport.AppearanceHovered.Options.UseForeColor = True
        Me.btnReport.DefaultButton = False
        Me.btnReport.DmsDataControl = Nothing
        Me.btnReport.Location = New System.Drawing.Point(632, 44)
        Me.btnReport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnReport.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(94, 29)
        Me.btnReport.TabIndex = 4
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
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
        Me.DmsTextBox2.Location = New System.Drawing.Point(435, 45)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Billing"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(125, 26)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.D
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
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
        Me.DmsTextBox1.Location = New System.Drawing.Point(113, 44)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Billing"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(126, 26)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.D
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(369, 45)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(45, 16)
        Me.DmsLabel2.TabIndex = 1
        Me.DmsLabel2.Text = "Date To"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(27, 45)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(60, 16)
        Me.DmsLabel1.TabIndex = 0
        Me.DmsLabel1.Text = "Date From"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsGroupControl2
        '
        Me.DmsGroupControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsGroupControl2.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.DmsGroupControl2.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl2.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl2.Controls.Add(Me.DmsReport1)
        Me.DmsGroupControl2.Location = New System.Drawing.Point(8, 118)
        Me.DmsGroupControl2.Name = "DmsGroupControl2"
        Me.DmsGroupControl2.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl2.Size = New System.Drawing.Size(1084, 539)
        Me.DmsGroupControl2.TabIndex = 3
        Me.DmsGroupControl2.Text = "Report"
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseBorderColor = True
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CaptionHeight = 0
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Empty
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.DmsReport1.DmsDataControl = clsDmsData1
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = False
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = Nothing
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.TotalOnAllLevels
        Me.DmsReport1.Heading = Nothing
        Me.DmsReport1.Location = New System.Drawing.Point(7, 31)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.Repository
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 7.8!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(1070, 501)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 0
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseBorderColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.Appearance.Options.UseTextOptions = True
        Me.DmsButton1.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton1.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.Enabled = False
        Me.DmsButton1.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DmsButton1.Location = New System.Drawing.Point(973, 675)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(112, 46)
        Me.DmsButton1.TabIndex = 6
        Me.DmsButton1.Text = "Close"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'frmDmsBillAdditionalItems
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1104, 743)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsGroupControl2)
        Me.Controls.Add(Me.DmsGroupControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDmsBillAdditionalItems.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmDmsBillAdditionalItems.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmDmsBillAdditionalItems"
        Me.Text = "frmDmsBillAdditionalItems  [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.DmsGroupControl1, 0)
        Me.Controls.SetChildIndex(Me.DmsGroupControl2, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl1.ResumeLayout(False)
        Me.DmsGroupControl1.PerformLayout()
        CType(Me.DmsGroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsGroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents btnInvoice As DorleVo.DmsButton
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsGroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
End Class
