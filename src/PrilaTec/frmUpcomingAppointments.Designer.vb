<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpcomingAppointments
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUpcomingAppointments))
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptUpcomingAppointments = New DorleVo.DmsReport()
        Me.txtDateFrom = New DorleVo.DmsTextBox()
        Me.lblDateFrom = New DorleVo.DmsLabel()
        Me.lblDateTo = New DorleVo.DmsLabel()
        Me.txtDateTo = New DorleVo.DmsTextBox()
        Me.btnReport = New DorleVo.DmsButton()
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
        'rptUpcomingAppointments
        '
        Me.rptUpcomingAppointments.AllowColumnMove = True
        Me.rptUpcomingAppointments.AllowSort = True
        Me.rptUpcomingAppointments.AllowUpdate = False
        Me.rptUpcomingAppointments.AllowUpdateOnBlur = False
        Me.rptUpcomingAppointments.AlternatingRows = False
        Me.rptUpcomingAppointments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptUpcomingAppointments.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptUpcomingAppointments.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptUpcomingAppointments.Appearance.Options.UseBorderColor = True
        Me.rptUpcomingAppointments.Appearance.Options.UseFont = True
        Me.rptUpcomingAppointments.AutoFilter = True
        Me.rptUpcomingAppointments.CacheResults = False
        Me.rptUpcomingAppointments.CaptionHeight = 0
        Me.rptUpcomingAppointments.CollapseColor = System.Drawing.Color.Empty
        Me.rptUpcomingAppointments.ComboBoxSource = Nothing
        Me.rptUpcomingAppointments.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptUpcomingAppointments.DataMember = ""
        Me.rptUpcomingAppointments.DataSource = Nothing
        Me.rptUpcomingAppointments.DataView = Nothing
        Me.rptUpcomingAppointments.DisableDefaultRightClick = False
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = Nothing
        Me.rptUpcomingAppointments.DmsDataControl = DmsDataControl1
        Me.rptUpcomingAppointments.ExpandColor = System.Drawing.Color.Empty
        Me.rptUpcomingAppointments.ExportInProgress = False
        Me.rptUpcomingAppointments.FetchRowStyles = False
        Me.rptUpcomingAppointments.FilterBar = False
        Me.rptUpcomingAppointments.GroupBar = False
        Me.rptUpcomingAppointments.GroupByCaption = Nothing
        Me.rptUpcomingAppointments.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Row
        Me.rptUpcomingAppointments.Heading = Nothing
        Me.rptUpcomingAppointments.Location = New System.Drawing.Point(12, 83)
        Me.rptUpcomingAppointments.LookupDataSource = Nothing
        Me.rptUpcomingAppointments.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptUpcomingAppointments.MarqueeStyle = Nothing
        Me.rptUpcomingAppointments.MultiSelect = False
        Me.rptUpcomingAppointments.Name = "rptUpcomingAppointments"
        Me.rptUpcomingAppointments.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptUpcomingAppointments.ScrollTrack = False
        Me.rptUpcomingAppointments.ShowSelectedCell = False
        Me.rptUpcomingAppointments.Size = New System.Drawing.Size(745, 434)
        Me.rptUpcomingAppointments.SourceDataView = Nothing
        Me.rptUpcomingAppointments.TabIndex = 2
        Me.rptUpcomingAppointments.ToolTipController = Nothing
        Me.rptUpcomingAppointments.WrapCellPointer = False
        '
        'txtDateFrom
        '
        Me.txtDateFrom.AIPrompt = ""
        Me.txtDateFrom.Amc = 2
        Me.txtDateFrom.DmsDataControl = Nothing
        Me.txtDateFrom.HintText = ""
        Me.txtDateFrom.IsModified = False
        Me.txtDateFrom.IsSage = False
        Me.txtDateFrom.Location = New System.Drawing.Point(68, 28)
        Me.txtDateFrom.MultiLine = False
        Me.txtDateFrom.MultiLineSeperator = "ü"
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.Padding = New System.Windows.Forms.Padding(1)
        Me.txtDateFrom.Password = False
        Me.txtDateFrom.ReadOnly = False
        Me.txtDateFrom.RecordName = "UpApps"
        Me.txtDateFrom.SelectionStart = 0
        Me.txtDateFrom.Size = New System.Drawing.Size(93, 26)
        Me.txtDateFrom.Svmc = 0
        Me.txtDateFrom.TabIndex = 3
        Me.txtDateFrom.Type = DorleVo.DmsTextBox.DataType.StringDate
        Me.txtDateFrom.Vmc = 0
        Me.txtDateFrom.WordWrap = False
        '
        'lblDateFrom
        '
        Me.lblDateFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDateFrom.ImageAlign = Nothing
        Me.lblDateFrom.Location = New System.Drawing.Point(12, 28)
        Me.lblDateFrom.Name = "lblDateFrom"
        Me.lblDateFrom.Size = New System.Drawing.Size(50, 13)
        Me.lblDateFrom.TabIndex = 4
        Me.lblDateFrom.Text = "Date From"
        Me.lblDateFrom.TextAlign = Nothing
        '
        'lblDateTo
        '
        Me.lblDateTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDateTo.ImageAlign = Nothing
        Me.lblDateTo.Location = New System.Drawing.Point(185, 28)
        Me.lblDateTo.Name = "lblDateTo"
        Me.lblDateTo.Size = New System.Drawing.Size(38, 13)
        Me.lblDateTo.TabIndex = 5
        Me.lblDateTo.Text = "Date To"
        Me.lblDateTo.TextAlign = Nothing
        '
        'txtDateTo
        '
        Me.txtDateTo.AIPrompt = ""
        Me.txtDateTo.Amc = 3
        Me.txtDateTo.DmsDataControl = Nothing
        Me.txtDateTo.HintText = ""
        Me.txtDateTo.IsModified = False
        Me.txtDateTo.IsSage = False
        Me.txtDateTo.Location = New System.Drawing.Point(229, 28)
        Me.txtDateTo.MultiLine = False
        Me.txtDateTo.MultiLineSeperator = "ü"
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.Padding = New System.Windows.Forms.Padding(1)
        Me.txtDateTo.Password = False
        Me.txtDateTo.ReadOnly = False
        Me.txtDateTo.RecordName = "UpApps"
        Me.txtDateTo.SelectionStart = 0
        Me.txtDateTo.Size = New System.Drawing.Size(93, 26)
        Me.txtDateTo.Svmc = 0
        Me.txtDateTo.TabIndex = 6
        Me.txtDateTo.Type = DorleVo.DmsTextBox.DataType.StringDate
        Me.txtDateTo.Vmc = 0
        Me.txtDateTo.WordWrap = False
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
        Me.btnReport.Location = New System.Drawing.Point(401, 28)
        Me.btnReport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnReport.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnReport.TabIndex = 7
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'frmUpcomingAppointments
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1351, 542)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.txtDateTo)
        Me.Controls.Add(Me.lblDateTo)
        Me.Controls.Add(Me.lblDateFrom)
        Me.Controls.Add(Me.txtDateFrom)
        Me.Controls.Add(Me.rptUpcomingAppointments)
        Me.IconOptions.Icon = CType(resources.GetObject("frmUpcomingAppointments.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmUpcomingAppointments.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmUpcomingAppointments"
        Me.Text = "Upcoming Appointments [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.rptUpcomingAppointments, 0)
        Me.Controls.SetChildIndex(Me.txtDateFrom, 0)
        Me.Controls.SetChildIndex(Me.lblDateFrom, 0)
        Me.Controls.SetChildIndex(Me.lblDateTo, 0)
        Me.Controls.SetChildIndex(Me.txtDateTo, 0)
        Me.Controls.SetChildIndex(Me.btnReport, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents rptUpcomingAppointments As DorleVo.DmsReport
    Friend WithEvents txtDateFrom As DorleVo.DmsTextBox
    Friend WithEvents lblDateFrom As DorleVo.DmsLabel
    Friend WithEvents lblDateTo As DorleVo.DmsLabel
    Friend WithEvents txtDateTo As DorleVo.DmsTextBox
    Friend WithEvents btnReport As DorleVo.DmsButton
End Class
