Imports DorleVo
Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSelectUnauthorisedVhc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSelectUnauthorisedVhc))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.GrpVhcLines = New DorleVo.DmsGroupControl()
        Me.RptVhcLines = New DorleVo.DmsReport()
        Me.LblNoResults = New DorleVo.DmsLabel()
        Me.GrpSelectedLines = New DorleVo.DmsGroupControl()
        Me.TblSelectedLines = New DorleVo.DmsTable()
        Me.BtnComplete = New DorleVo.DmsButton()
        Me.BtnCancel = New DorleVo.DmsButton()
        CType(Me.GrpVhcLines, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpVhcLines.SuspendLayout()
        CType(Me.GrpSelectedLines, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpSelectedLines.SuspendLayout()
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
        'GrpVhcLines
        '
        Me.GrpVhcLines.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrpVhcLines.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GrpVhcLines.Appearance.Options.UseBackColor = True
        Me.GrpVhcLines.Controls.Add(Me.RptVhcLines)
        Me.GrpVhcLines.Controls.Add(Me.LblNoResults)
        Me.GrpVhcLines.Location = New System.Drawing.Point(12, 12)
        Me.GrpVhcLines.Name = "GrpVhcLines"
        Me.GrpVhcLines.Padding = New System.Windows.Forms.Padding(2)
        Me.GrpVhcLines.Size = New System.Drawing.Size(560, 386)
        Me.GrpVhcLines.TabIndex = 0
        Me.GrpVhcLines.Text = "Outstanding VHC Items From Previous Visits (double-click to add)"
        '
        'RptVhcLines
        '
        Me.RptVhcLines.AllowColumnMove = True
        Me.RptVhcLines.AllowSort = True
        Me.RptVhcLines.AllowUpdate = False
        Me.RptVhcLines.AllowUpdateOnBlur = False
        Me.RptVhcLines.AlternatingRows = False
        Me.RptVhcLines.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RptVhcLines.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptVhcLines.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptVhcLines.Appearance.Options.UseBorderColor = True
        Me.RptVhcLines.Appearance.Options.UseFont = True
        Me.RptVhcLines.AutoFilter = True
        Me.RptVhcLines.CacheResults = False
        Me.RptVhcLines.CaptionHeight = 0
        Me.RptVhcLines.CollapseColor = System.Drawing.Color.Empty
        Me.RptVhcLines.ComboBoxSource = Nothing
        Me.RptVhcLines.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptVhcLines.DataMember = ""
        Me.RptVhcLines.DataSource = Nothing
        Me.RptVhcLines.DataView = Nothing
        Me.RptVhcLines.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.RptVhcLines.DmsDataControl = clsDmsData1
        Me.RptVhcLines.ExpandColor = System.Drawing.Color.Empty
        Me.RptVhcLines.ExportInProgress = False
        Me.RptVhcLines.FetchRowStyles = False
        Me.RptVhcLines.FilterBar = False
        Me.RptVhcLines.GroupBar = False
        Me.RptVhcLines.GroupByCaption = Nothing
        Me.RptVhcLines.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.RptVhcLines.Heading = Nothing
        Me.RptVhcLines.Location = New System.Drawing.Point(9, 30)
        Me.RptVhcLines.LookupDataSource = Nothing
        Me.RptVhcLines.MainViewStyle = DorleVo.DmsReport.ViewStyles.BandedView
        Me.RptVhcLines.MarqueeStyle = Nothing
        Me.RptVhcLines.MultiSelect = False
        Me.RptVhcLines.Name = "RptVhcLines"
        Me.RptVhcLines.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptVhcLines.ScrollTrack = False
        Me.RptVhcLines.ShowSelectedCell = True
        Me.RptVhcLines.Size = New System.Drawing.Size(542, 347)
        Me.RptVhcLines.SourceDataView = Nothing
        Me.RptVhcLines.TabIndex = 0
        Me.RptVhcLines.TimeAwareColouring = False
        Me.RptVhcLines.ToolTipController = Nothing
        Me.RptVhcLines.WrapCellPointer = False
        '
        'LblNoResults
        '
        Me.LblNoResults.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblNoResults.ImageAlign = Nothing
        Me.LblNoResults.Location = New System.Drawing.Point(9, 30)
        Me.LblNoResults.Name = "LblNoResults"
        Me.LblNoResults.Size = New System.Drawing.Size(232, 13)
        Me.LblNoResults.TabIndex = 1
        Me.LblNoResults.Text = "No outstanding VHC items found for this vehicle."
        Me.LblNoResults.TextAlign = Nothing
        Me.LblNoResults.Visible = False
        '
        'GrpSelectedLines
        '
        Me.GrpSelectedLines.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrpSelectedLines.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GrpSelectedLines.Appearance.Options.UseBackColor = True
        Me.GrpSelectedLines.Controls.Add(Me.TblSelectedLines)
        Me.GrpSelectedLines.Location = New System.Drawing.Point(578, 12)
        Me.GrpSelectedLines.Name = "GrpSelectedLines"
        Me.GrpSelectedLines.Padding = New System.Windows.Forms.Padding(2)
        Me.GrpSelectedLines.Size = New System.Drawing.Size(337, 386)
        Me.GrpSelectedLines.TabIndex = 1
        Me.GrpSelectedLines.Text = "Selected For This Job (double-click to remove)"
        '
        'TblSelectedLines
        '
        Me.TblSelectedLines.AllowManualSort = False
        Me.TblSelectedLines.AllowMultiSelect = False
        Me.TblSelectedLines.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TblSelectedLines.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblSelectedLines.Appearance.Options.UseFont = True
        Me.TblSelectedLines.Backcolor = System.Drawing.Color.Empty
        Me.TblSelectedLines.CacheResults = False
        Me.TblSelectedLines.Checked = False
        Me.TblSelectedLines.Cols = 0
        Me.TblSelectedLines.ColumnAutoSize = True
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        Me.TblSelectedLines.DmsDataControl = clsDmsData2
        Me.TblSelectedLines.Location = New System.Drawing.Point(9, 30)
        Me.TblSelectedLines.Name = "TblSelectedLines"
        Me.TblSelectedLines.NoRefresh = False
        Me.TblSelectedLines.Size = New System.Drawing.Size(319, 347)
        Me.TblSelectedLines.TabIndex = 0
        Me.TblSelectedLines.TableStyle = DorleVo.DmsTable.Style.Border3DStyle
        '
        'BtnComplete
        '
        Me.BtnComplete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnComplete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnComplete.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnComplete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnComplete.Appearance.Options.UseBackColor = True
        Me.BtnComplete.Appearance.Options.UseFont = True
        Me.BtnComplete.Appearance.Options.UseForeColor = True
        Me.BtnComplete.DefaultButton = False
        Me.BtnComplete.DmsDataControl = Nothing
        Me.BtnComplete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnComplete.Location = New System.Drawing.Point(699, 406)
        Me.BtnComplete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnComplete.Name = "BtnComplete"
        Me.BtnComplete.Size = New System.Drawing.Size(105, 28)
        Me.BtnComplete.TabIndex = 2
        Me.BtnComplete.Text = "Complete"
        Me.BtnComplete.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnCancel.Appearance.Options.UseBackColor = True
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Appearance.Options.UseForeColor = True
        Me.BtnCancel.DefaultButton = False
        Me.BtnCancel.DmsDataControl = Nothing
        Me.BtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancel.Location = New System.Drawing.Point(810, 406)
        Me.BtnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(105, 28)
        Me.BtnCancel.TabIndex = 3
        Me.BtnCancel.Text = "Close"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'FrmSelectUnauthorisedVhc
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(927, 446)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnComplete)
        Me.Controls.Add(Me.GrpSelectedLines)
        Me.Controls.Add(Me.GrpVhcLines)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FrmSelectUnauthorisedVhc.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("FrmSelectUnauthorisedVhc.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "FrmSelectUnauthorisedVhc"
        Me.Text = "Outstanding VHC Items [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.GrpVhcLines, 0)
        Me.Controls.SetChildIndex(Me.GrpSelectedLines, 0)
        Me.Controls.SetChildIndex(Me.BtnComplete, 0)
        Me.Controls.SetChildIndex(Me.BtnCancel, 0)
        CType(Me.GrpVhcLines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpVhcLines.ResumeLayout(False)
        Me.GrpVhcLines.PerformLayout()
        CType(Me.GrpSelectedLines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpSelectedLines.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GrpVhcLines As DmsGroupControl
    Friend WithEvents RptVhcLines As DmsReport
    Friend WithEvents LblNoResults As DmsLabel
    Friend WithEvents GrpSelectedLines As DmsGroupControl
    Friend WithEvents TblSelectedLines As DmsTable
    Friend WithEvents BtnComplete As DmsButton
    Friend WithEvents BtnCancel As DmsButton
End Class
