<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPackNoteReport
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
    Friend WithEvents rptPacknoteReport As DorleVo.DmsReport

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPackNoteReport))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptPacknoteReport = New DorleVo.DmsReport()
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
        'rptPacknoteReport
        '
        Me.rptPacknoteReport.AllowColumnMove = True
        Me.rptPacknoteReport.AllowSort = True
        Me.rptPacknoteReport.AllowUpdate = False
        Me.rptPacknoteReport.AllowUpdateOnBlur = False
        Me.rptPacknoteReport.AlternatingRows = False
        Me.rptPacknoteReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptPacknoteReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptPacknoteReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptPacknoteReport.Appearance.Options.UseBorderColor = True
        Me.rptPacknoteReport.Appearance.Options.UseFont = True
        Me.rptPacknoteReport.AutoFilter = True
        Me.rptPacknoteReport.CacheResults = False
        Me.rptPacknoteReport.CaptionHeight = 0
        Me.rptPacknoteReport.CollapseColor = System.Drawing.Color.Empty
        Me.rptPacknoteReport.ComboBoxSource = Nothing
        Me.rptPacknoteReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptPacknoteReport.DataMember = ""
        Me.rptPacknoteReport.DataSource = Nothing
        Me.rptPacknoteReport.DataView = Nothing
        Me.rptPacknoteReport.DisableDefaultRightClick = False
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = Nothing
        Me.rptPacknoteReport.DmsDataControl = DmsData1
        Me.rptPacknoteReport.ExpandColor = System.Drawing.Color.Empty
        Me.rptPacknoteReport.ExportInProgress = False
        Me.rptPacknoteReport.FetchRowStyles = False
        Me.rptPacknoteReport.FilterBar = False
        Me.rptPacknoteReport.GroupBar = False
        Me.rptPacknoteReport.GroupByCaption = Nothing
        Me.rptPacknoteReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Sum
        Me.rptPacknoteReport.Heading = Nothing
        Me.rptPacknoteReport.Location = New System.Drawing.Point(12, 12)
        Me.rptPacknoteReport.LookupDataSource = Nothing
        Me.rptPacknoteReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptPacknoteReport.MarqueeStyle = Nothing
        Me.rptPacknoteReport.MultiSelect = False
        Me.rptPacknoteReport.Name = "rptPacknoteReport"
        Me.rptPacknoteReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptPacknoteReport.ScrollTrack = False
        Me.rptPacknoteReport.ShowSelectedCell = False
        Me.rptPacknoteReport.Size = New System.Drawing.Size(776, 413)
        Me.rptPacknoteReport.SourceDataView = Nothing
        Me.rptPacknoteReport.TabIndex = 2
        Me.rptPacknoteReport.ToolTipController = Nothing
        Me.rptPacknoteReport.WrapCellPointer = False
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        '
        'frmPackNoteReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.rptPacknoteReport)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPackNoteReport.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPackNoteReport.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPackNoteReport"
        Me.Text = "PackNote Report [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.rptPacknoteReport, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
