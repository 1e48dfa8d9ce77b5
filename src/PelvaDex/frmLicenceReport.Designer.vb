<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLicenceReport
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rptLicences As DorleVo.DmsReport
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLicenceReport))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rptLicences = New DorleVo.DmsReport()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 558)
        Me.StatusBar1.Size = New System.Drawing.Size(728, 24)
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
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.rptLicences)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(712, 544)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Detail"
        '
        'rptLicences
        '
        Me.rptLicences.AllowColumnMove = True
        Me.rptLicences.AllowSort = True
        Me.rptLicences.AllowUpdate = False
        Me.rptLicences.AllowUpdateOnBlur = False
        Me.rptLicences.AlternatingRows = False
        Me.rptLicences.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptLicences.AutoFilter = True
        Me.rptLicences.CaptionHeight = 17
        Me.rptLicences.CollapseColor = System.Drawing.Color.Black
        Me.rptLicences.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptLicences.DataMember = ""
        Me.rptLicences.DataSource = Nothing
        Me.rptLicences.DataView = Nothing
        Me.rptLicences.DmsDataControl = Nothing
        Me.rptLicences.ExpandColor = System.Drawing.Color.Black
        Me.rptLicences.FetchRowStyles = True
        Me.rptLicences.FilterBar = False
        Me.rptLicences.GroupBar = False
        Me.rptLicences.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptLicences.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.rptLicences.Heading = "Report"
        Me.rptLicences.Location = New System.Drawing.Point(8, 24)
        Me.rptLicences.MainViewStyle = DorleVo.DmsReport.ViewStyles.Normal
        Me.rptLicences.MarqueeStyle = Nothing
        Me.rptLicences.MultiSelect = False
        Me.rptLicences.Name = "rptLicences"
        Me.rptLicences.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptLicences.ScrollTrack = False
        Me.rptLicences.ShowSelectedCell = True
        Me.rptLicences.Size = New System.Drawing.Size(696, 512)
        Me.rptLicences.SourceDataView = Nothing
        Me.rptLicences.TabIndex = 0
        Me.rptLicences.ToolTipController = Nothing
        Me.rptLicences.WrapCellPointer = True
        '
        'Appearance
        '
        Me.Appearance.Options.UseFont = True
        '
        'frmLicenceReport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(728, 582)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmLicenceReport"
        Me.Text = "Licence Report"
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
