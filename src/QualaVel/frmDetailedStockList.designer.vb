Partial Class frmDetailedStockList
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents tblReport As DorleVo.DmsReport

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUnsold As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRefresh As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReservedOnly As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExportCsv As System.Windows.Forms.MenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents mnuExportXml As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDetailedStockList))
        Me.tblReport = New DorleVo.DmsReport
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuUnsold = New System.Windows.Forms.MenuItem
        Me.mnuReservedOnly = New System.Windows.Forms.MenuItem
        Me.mnuRefresh = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuExportCsv = New System.Windows.Forms.MenuItem
        Me.mnuExportXml = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer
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
        'tblReport
        '
        Me.tblReport.AllowColumnMove = True
        Me.tblReport.AllowSort = True
        Me.tblReport.AllowUpdate = False
        Me.tblReport.AllowUpdateOnBlur = False
        Me.tblReport.AlternatingRows = True
        Me.tblReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.tblReport.AutoFilter = True
        Me.tblReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblReport.CaptionHeight = 17
        Me.tblReport.CollapseColor = System.Drawing.Color.Black
        Me.tblReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.tblReport.DataMember = ""
        Me.tblReport.DataSource = Nothing
        Me.tblReport.DataView = Nothing
        Me.tblReport.DmsDataControl = Nothing
        Me.tblReport.ExpandColor = System.Drawing.Color.Black
        Me.tblReport.FetchRowStyles = True
        Me.tblReport.FilterBar = False
        Me.tblReport.GroupBar = False
        Me.tblReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.tblReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Both
        Me.tblReport.Heading = Nothing
        Me.tblReport.Location = New System.Drawing.Point(0, 0)
        Me.tblReport.MarqueeStyle = Nothing
        Me.tblReport.MultiSelect = False
        Me.tblReport.Name = "tblReport"
        Me.tblReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tblReport.ScrollTrack = False
        Me.tblReport.ShowSelectedCell = True
        Me.tblReport.Size = New System.Drawing.Size(792, 560)
        Me.tblReport.SourceDataView = Nothing
        Me.tblReport.TabIndex = 6
        Me.tblReport.WrapCellPointer = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem3, Me.MenuItem4})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2})
        Me.MenuItem1.Text = "File"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "Exit"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuUnsold, Me.mnuReservedOnly, Me.mnuRefresh})
        Me.MenuItem3.Text = "View"
        '
        'mnuUnsold
        '
        Me.mnuUnsold.Checked = True
        Me.mnuUnsold.Index = 0
        Me.mnuUnsold.Text = "Unsold Only"
        '
        'mnuReservedOnly
        '
        Me.mnuReservedOnly.Index = 1
        Me.mnuReservedOnly.Text = "Reserved Only"
        '
        'mnuRefresh
        '
        Me.mnuRefresh.Index = 2
        Me.mnuRefresh.Shortcut = System.Windows.Forms.Shortcut.F5
        Me.mnuRefresh.Text = "Refresh"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExportCsv, Me.mnuExportXml, Me.MenuItem7})
        Me.MenuItem4.Text = "Export"
        '
        'mnuExportCsv
        '
        Me.mnuExportCsv.Index = 0
        Me.mnuExportCsv.Text = "Comma Seperated File"
        '
        'mnuExportXml
        '
        Me.mnuExportXml.Index = 1
        Me.mnuExportXml.Text = "XML"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 2
        Me.MenuItem7.Text = "PDF"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Title = "Save As"
        '
        'frmDetailedStockList
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.tblReport)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmDetailedStockList"
        Me.Text = "Detailed Stock List"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.tblReport, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
