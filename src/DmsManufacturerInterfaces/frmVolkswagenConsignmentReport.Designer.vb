<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVolkswagenConsignmentReport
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

    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabNewSli As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabConsignments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabInvoices As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsReport2 As DorleVo.DmsReport
    Friend WithEvents DmsReport3 As DorleVo.DmsReport
    Friend WithEvents btnExport As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVolkswagenConsignmentReport))
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabNewSli = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsReport3 = New DorleVo.DmsReport()
        Me.tabConsignments = New DevExpress.XtraTab.XtraTabPage()
        Me.tabInvoices = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsReport2 = New DorleVo.DmsReport()
        Me.btnExport = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabNewSli.SuspendLayout()
        Me.tabConsignments.SuspendLayout()
        Me.tabInvoices.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 702)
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
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CaptionHeight = 0
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Empty
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        Me.DmsReport1.DmsDataControl = Nothing
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport1.FetchRowStyles = False
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = Nothing
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowAll
        Me.DmsReport1.Heading = Nothing
        Me.DmsReport1.Location = New System.Drawing.Point(0, 8)
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(690, 598)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 1
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(16, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabNewSli
        Me.TabControl1.Size = New System.Drawing.Size(704, 640)
        Me.TabControl1.TabIndex = 2
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabNewSli, Me.tabConsignments, Me.tabInvoices})
        '
        'tabNewSli
        '
        Me.tabNewSli.Controls.Add(Me.DmsReport3)
        Me.tabNewSli.Name = "tabNewSli"
        Me.tabNewSli.Size = New System.Drawing.Size(698, 612)
        Me.tabNewSli.Text = "New SLI"
        '
        'DmsReport3
        '
        Me.DmsReport3.AllowColumnMove = True
        Me.DmsReport3.AllowSort = True
        Me.DmsReport3.AllowUpdate = False
        Me.DmsReport3.AllowUpdateOnBlur = False
        Me.DmsReport3.AlternatingRows = False
        Me.DmsReport3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport3.AutoFilter = True
        Me.DmsReport3.CaptionHeight = 0
        Me.DmsReport3.CollapseColor = System.Drawing.Color.Empty
        Me.DmsReport3.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport3.DataMember = ""
        Me.DmsReport3.DataSource = Nothing
        Me.DmsReport3.DataView = Nothing
        Me.DmsReport3.DmsDataControl = Nothing
        Me.DmsReport3.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport3.FetchRowStyles = False
        Me.DmsReport3.FilterBar = False
        Me.DmsReport3.GroupBar = False
        Me.DmsReport3.GroupByCaption = Nothing
        Me.DmsReport3.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowAll
        Me.DmsReport3.Heading = Nothing
        Me.DmsReport3.Location = New System.Drawing.Point(4, 7)
        Me.DmsReport3.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.DmsReport3.MarqueeStyle = Nothing
        Me.DmsReport3.MultiSelect = False
        Me.DmsReport3.Name = "DmsReport3"
        Me.DmsReport3.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport3.ScrollTrack = False
        Me.DmsReport3.ShowSelectedCell = True
        Me.DmsReport3.Size = New System.Drawing.Size(690, 598)
        Me.DmsReport3.SourceDataView = Nothing
        Me.DmsReport3.TabIndex = 2
        Me.DmsReport3.ToolTipController = Nothing
        Me.DmsReport3.WrapCellPointer = False
        '
        'tabConsignments
        '
        Me.tabConsignments.Controls.Add(Me.DmsReport1)
        Me.tabConsignments.Name = "tabConsignments"
        Me.tabConsignments.Size = New System.Drawing.Size(698, 612)
        Me.tabConsignments.Text = "UnPosted Consignments"
        '
        'tabInvoices
        '
        Me.tabInvoices.Controls.Add(Me.DmsReport2)
        Me.tabInvoices.Name = "tabInvoices"
        Me.tabInvoices.Size = New System.Drawing.Size(698, 612)
        Me.tabInvoices.Text = "Unposted Invoices"
        '
        'DmsReport2
        '
        Me.DmsReport2.AllowColumnMove = True
        Me.DmsReport2.AllowSort = True
        Me.DmsReport2.AllowUpdate = False
        Me.DmsReport2.AllowUpdateOnBlur = False
        Me.DmsReport2.AlternatingRows = False
        Me.DmsReport2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport2.AutoFilter = True
        Me.DmsReport2.CaptionHeight = 17
        Me.DmsReport2.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport2.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport2.DataMember = ""
        Me.DmsReport2.DataSource = Nothing
        Me.DmsReport2.DataView = Nothing
        Me.DmsReport2.DmsDataControl = Nothing
        Me.DmsReport2.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport2.FetchRowStyles = True
        Me.DmsReport2.FilterBar = False
        Me.DmsReport2.GroupBar = False
        Me.DmsReport2.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport2.GroupSummary = DorleVo.DmsReport.GroupFooterMode.ShowAll
        Me.DmsReport2.Heading = "Report"
        Me.DmsReport2.Location = New System.Drawing.Point(4, 7)
        Me.DmsReport2.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.DmsReport2.MarqueeStyle = Nothing
        Me.DmsReport2.MultiSelect = False
        Me.DmsReport2.Name = "DmsReport2"
        Me.DmsReport2.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport2.ScrollTrack = False
        Me.DmsReport2.ShowSelectedCell = True
        Me.DmsReport2.Size = New System.Drawing.Size(690, 598)
        Me.DmsReport2.SourceDataView = Nothing
        Me.DmsReport2.TabIndex = 2
        Me.DmsReport2.ToolTipController = Nothing
        Me.DmsReport2.WrapCellPointer = True
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.DefaultButton = False
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(640, 664)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.TabIndex = 3
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'frmVolkswagenConsignmentReport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(728, 726)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmVolkswagenConsignmentReport"
        Me.Text = "Unposted SLI Documents"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnExport, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabNewSli.ResumeLayout(False)
        Me.tabConsignments.ResumeLayout(False)
        Me.tabInvoices.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
