Partial Class frmAwningsStockList
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExportCSV As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrint As System.Windows.Forms.MenuItem
    Friend WithEvents rptAwnings As DorleVo.DmsReport
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuExportCSV = New System.Windows.Forms.MenuItem()
        Me.mnuPrint = New System.Windows.Forms.MenuItem()
        Me.rptAwnings = New DorleVo.DmsReport()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 326)
        Me.StatusBar1.Size = New System.Drawing.Size(768, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExportCSV, Me.mnuPrint})
        Me.MenuItem1.Text = "Export"
        '
        'mnuExportCSV
        '
        Me.mnuExportCSV.Index = 0
        Me.mnuExportCSV.Text = "To Spreadsheet"
        '
        'mnuPrint
        '
        Me.mnuPrint.Index = 1
        Me.mnuPrint.Text = "Print"
        '
        'rptAwnings
        '
        Me.rptAwnings.AllowColumnMove = False
        Me.rptAwnings.AllowSort = True
        Me.rptAwnings.AllowUpdate = False
        Me.rptAwnings.AllowUpdateOnBlur = False
        Me.rptAwnings.AlternatingRows = False
        Me.rptAwnings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptAwnings.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptAwnings.Appearance.Options.UseFont = True
        Me.rptAwnings.AutoFilter = True
        Me.rptAwnings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptAwnings.CaptionHeight = 17
        Me.rptAwnings.CollapseColor = System.Drawing.Color.Black
        Me.rptAwnings.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptAwnings.DataMember = ""
        Me.rptAwnings.DataSource = Nothing
        Me.rptAwnings.DataView = Nothing
        Me.rptAwnings.DmsDataControl = Nothing
        Me.rptAwnings.ExpandColor = System.Drawing.Color.Black
        Me.rptAwnings.FetchRowStyles = True
        Me.rptAwnings.FilterBar = False
        Me.rptAwnings.GroupBar = False
        Me.rptAwnings.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptAwnings.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
        Me.rptAwnings.Heading = "Report"
        Me.rptAwnings.Location = New System.Drawing.Point(4, 2)
        Me.rptAwnings.MarqueeStyle = Nothing
        Me.rptAwnings.MultiSelect = False
        Me.rptAwnings.Name = "rptAwnings"
        Me.rptAwnings.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptAwnings.ScrollTrack = False
        Me.rptAwnings.ShowSelectedCell = True
        Me.rptAwnings.Size = New System.Drawing.Size(760, 320)
        Me.rptAwnings.SourceDataView = Nothing
        Me.rptAwnings.TabIndex = 1
        Me.rptAwnings.WrapCellPointer = True
        '
        'frmAwningsStockList
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(768, 350)
        Me.Controls.Add(Me.rptAwnings)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Menu = Me.MainMenu1
        Me.Name = "frmAwningsStockList"
        Me.Text = "Awnings Stock List"
        Me.Controls.SetChildIndex(Me.rptAwnings, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub
End Class
