<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMarketingServiceFollowUp
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbPrintLetters As System.Windows.Forms.ToolBarButton
    Friend WithEvents tabLettersToPrint As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSecondaryFollowUp As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptFollowUpList As DorleVo.DmsReport
    Friend WithEvents rptSecondary As DorleVo.DmsReport
    Friend WithEvents tbClearSecondary As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbPrint As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbClose As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbParamaters As System.Windows.Forms.ToolBarButton
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExport As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReselect As System.Windows.Forms.MenuItem
    Friend WithEvents rptExport As DorleVo.DmsReport
    Friend WithEvents tbCSI As ToolBarButton
    Friend WithEvents tbStreams As ToolBarButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMarketingServiceFollowUp))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mnuExport = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.mnuReselect = New System.Windows.Forms.MenuItem()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabLettersToPrint = New DevExpress.XtraTab.XtraTabPage()
        Me.rptFollowUpList = New DorleVo.DmsReport()
        Me.tabSecondaryFollowUp = New DevExpress.XtraTab.XtraTabPage()
        Me.rptSecondary = New DorleVo.DmsReport()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbPrint = New System.Windows.Forms.ToolBarButton()
        Me.tbPrintLetters = New System.Windows.Forms.ToolBarButton()
        Me.tbClearSecondary = New System.Windows.Forms.ToolBarButton()
        Me.tbCSI = New System.Windows.Forms.ToolBarButton()
        Me.tbParamaters = New System.Windows.Forms.ToolBarButton()
        Me.tbClose = New System.Windows.Forms.ToolBarButton()
        Me.tbStreams = New System.Windows.Forms.ToolBarButton()
        Me.rptExport = New DorleVo.DmsReport()
        Me.TabControl1.SuspendLayout()
        Me.tabLettersToPrint.SuspendLayout()
        Me.tabSecondaryFollowUp.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 463)
        Me.StatusBar1.Size = New System.Drawing.Size(856, 24)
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
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem3})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.MenuItem1.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "Exit"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExport})
        Me.MenuItem2.Text = "Export"
        '
        'mnuExport
        '
        Me.mnuExport.Index = 0
        Me.mnuExport.Text = "As Spreadsheet"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuReselect})
        Me.MenuItem3.Text = "Tools"
        '
        'mnuReselect
        '
        Me.mnuReselect.Index = 0
        Me.mnuReselect.Text = "Reselect Todays Follow Ups"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.TabPages.Add(Me.tabLettersToPrint)
        Me.TabControl1.TabPages.Add(Me.tabSecondaryFollowUp)
        Me.TabControl1.Location = New System.Drawing.Point(0, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPageIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(856, 406)
        Me.TabControl1.TabIndex = 1
        '
        'tabLettersToPrint
        '
        Me.tabLettersToPrint.Controls.Add(Me.rptFollowUpList)
        Me.tabLettersToPrint.Location = New System.Drawing.Point(4, 22)
        Me.tabLettersToPrint.Name = "tabLettersToPrint"
        Me.tabLettersToPrint.Size = New System.Drawing.Size(848, 380)
        Me.tabLettersToPrint.TabIndex = 0
        Me.tabLettersToPrint.Text = "Letters to Print"
        '
        'rptFollowUpList
        '
        Me.rptFollowUpList.AllowColumnMove = False
        Me.rptFollowUpList.AllowSort = True
        Me.rptFollowUpList.AllowUpdate = True
        Me.rptFollowUpList.AllowUpdateOnBlur = False
        Me.rptFollowUpList.AlternatingRows = True
        Me.rptFollowUpList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptFollowUpList.AutoFilter = True
        Me.rptFollowUpList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptFollowUpList.CaptionHeight = 17
        Me.rptFollowUpList.CollapseColor = System.Drawing.Color.Black
        Me.rptFollowUpList.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptFollowUpList.DataMember = ""
        Me.rptFollowUpList.DataSource = Nothing
        Me.rptFollowUpList.DataView = Nothing
        Me.rptFollowUpList.DmsDataControl = Nothing
        Me.rptFollowUpList.ExpandColor = System.Drawing.Color.Black
        Me.rptFollowUpList.FetchRowStyles = True
        Me.rptFollowUpList.FilterBar = False
        Me.rptFollowUpList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptFollowUpList.GroupBar = False
        Me.rptFollowUpList.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptFollowUpList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.rptFollowUpList.Heading = "Report"
        Me.rptFollowUpList.Location = New System.Drawing.Point(0, 0)
        Me.rptFollowUpList.MarqueeStyle = Nothing
        Me.rptFollowUpList.MultiSelect = False
        Me.rptFollowUpList.Name = "rptFollowUpList"
        Me.rptFollowUpList.ReportFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptFollowUpList.ScrollTrack = False
        Me.rptFollowUpList.ShowSelectedCell = True
        Me.rptFollowUpList.Size = New System.Drawing.Size(848, 374)
        Me.rptFollowUpList.SourceDataView = Nothing
        Me.rptFollowUpList.TabIndex = 0
        Me.rptFollowUpList.WrapCellPointer = True
        '
        'tabSecondaryFollowUp
        '
        Me.tabSecondaryFollowUp.Controls.Add(Me.rptSecondary)
        Me.tabSecondaryFollowUp.Location = New System.Drawing.Point(4, 22)
        Me.tabSecondaryFollowUp.Name = "tabSecondaryFollowUp"
        Me.tabSecondaryFollowUp.Size = New System.Drawing.Size(848, 380)
        Me.tabSecondaryFollowUp.TabIndex = 1
        Me.tabSecondaryFollowUp.Text = "Secondary List"
        '
        'rptSecondary
        '
        Me.rptSecondary.AllowColumnMove = False
        Me.rptSecondary.AllowSort = True
        Me.rptSecondary.AllowUpdate = True
        Me.rptSecondary.AllowUpdateOnBlur = False
        Me.rptSecondary.AlternatingRows = True
        Me.rptSecondary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptSecondary.AutoFilter = True
        Me.rptSecondary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptSecondary.CaptionHeight = 17
        Me.rptSecondary.CollapseColor = System.Drawing.Color.Black
        Me.rptSecondary.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSecondary.DataMember = ""
        Me.rptSecondary.DataSource = Nothing
        Me.rptSecondary.DataView = Nothing
        Me.rptSecondary.DmsDataControl = Nothing
        Me.rptSecondary.ExpandColor = System.Drawing.Color.Black
        Me.rptSecondary.FetchRowStyles = True
        Me.rptSecondary.FilterBar = False
        Me.rptSecondary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSecondary.GroupBar = False
        Me.rptSecondary.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptSecondary.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.rptSecondary.Heading = "Report"
        Me.rptSecondary.Location = New System.Drawing.Point(0, 0)
        Me.rptSecondary.MarqueeStyle = Nothing
        Me.rptSecondary.MultiSelect = False
        Me.rptSecondary.Name = "rptSecondary"
        Me.rptSecondary.ReportFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSecondary.ScrollTrack = False
        Me.rptSecondary.ShowSelectedCell = True
        Me.rptSecondary.Size = New System.Drawing.Size(848, 374)
        Me.rptSecondary.SourceDataView = Nothing
        Me.rptSecondary.TabIndex = 0
        Me.rptSecondary.WrapCellPointer = True
        '
        'ToolBar1
        '
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbPrint, Me.tbPrintLetters, Me.tbClearSecondary, Me.tbCSI, Me.tbParamaters, Me.tbClose, Me.tbStreams})
        Me.ToolBar1.ButtonSize = New System.Drawing.Size(100, 40)
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(856, 42)
        Me.ToolBar1.TabIndex = 2
        '
        'tbPrint
        '
        Me.tbPrint.Name = "tbPrint"
        Me.tbPrint.Tag = "2"
        Me.tbPrint.Text = "Print Report"
        Me.tbPrint.ToolTipText = "Print Report"
        '
        'tbPrintLetters
        '
        Me.tbPrintLetters.Name = "tbPrintLetters"
        Me.tbPrintLetters.Tag = "0"
        Me.tbPrintLetters.Text = "Print Letters"
        Me.tbPrintLetters.ToolTipText = "Print Service Follow Up Letters"
        '
        'tbClearSecondary
        '
        Me.tbClearSecondary.Name = "tbClearSecondary"
        Me.tbClearSecondary.Tag = "1"
        Me.tbClearSecondary.Text = "Process Secondary"
        Me.tbClearSecondary.ToolTipText = "Process and Clear Secondary Follow Up List"
        '
        'tbCSI
        '
        Me.tbCSI.Name = "tbCSI"
        Me.tbCSI.Tag = "4"
        Me.tbCSI.Text = "CSI Report"
        '
        'tbParamaters
        '
        Me.tbParamaters.Name = "tbParamaters"
        Me.tbParamaters.Tag = "3"
        Me.tbParamaters.Text = "Configuration"
        Me.tbParamaters.ToolTipText = "Setup Letters and Parameters"
        '
        'tbClose
        '
        Me.tbClose.Name = "tbClose"
        Me.tbClose.Tag = "99"
        Me.tbClose.Text = "Close"
        Me.tbClose.ToolTipText = "Exit"
        '
        'tbStreams
        '
        Me.tbStreams.Name = "tbStreams"
        Me.tbStreams.Tag = "5"
        Me.tbStreams.Text = "Contact Streams"
        Me.tbStreams.Visible = False
        '
        'rptExport
        '
        Me.rptExport.AllowColumnMove = False
        Me.rptExport.AllowSort = True
        Me.rptExport.AllowUpdate = False
        Me.rptExport.AllowUpdateOnBlur = False
        Me.rptExport.AlternatingRows = False
        Me.rptExport.AutoFilter = True
        Me.rptExport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptExport.CaptionHeight = 17
        Me.rptExport.CollapseColor = System.Drawing.Color.Black
        Me.rptExport.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptExport.DataMember = ""
        Me.rptExport.DataSource = Nothing
        Me.rptExport.DataView = Nothing
        Me.rptExport.DmsDataControl = Nothing
        Me.rptExport.ExpandColor = System.Drawing.Color.Black
        Me.rptExport.FetchRowStyles = True
        Me.rptExport.FilterBar = False
        Me.rptExport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptExport.GroupBar = False
        Me.rptExport.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptExport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.rptExport.Heading = "Report"
        Me.rptExport.Location = New System.Drawing.Point(16, 72)
        Me.rptExport.MarqueeStyle = Nothing
        Me.rptExport.MultiSelect = False
        Me.rptExport.Name = "rptExport"
        Me.rptExport.ReportFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptExport.ScrollTrack = False
        Me.rptExport.ShowSelectedCell = True
        Me.rptExport.Size = New System.Drawing.Size(792, 424)
        Me.rptExport.SourceDataView = Nothing
        Me.rptExport.TabIndex = 3
        Me.rptExport.WrapCellPointer = True
        '
        'frmMarketingServiceFollowUp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(856, 487)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.rptExport)
        Me.Controls.Add(Me.ToolBar1)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMarketingServiceFollowUp"
        Me.Text = "Service Follow Up"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.ToolBar1, 0)
        Me.Controls.SetChildIndex(Me.rptExport, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.tabLettersToPrint.ResumeLayout(False)
        Me.tabSecondaryFollowUp.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
