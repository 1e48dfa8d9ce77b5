<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFordInvoiceReport
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents DmsReport2 As DorleVo.DmsReport
    Friend WithEvents DmsReport3 As DorleVo.DmsReport
    Friend WithEvents DmsReport4 As DorleVo.DmsReport
    Friend WithEvents DmsReport5 As DorleVo.DmsReport
    Friend WithEvents DmsReport6 As DorleVo.DmsReport
    Friend WithEvents tabInvoices As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnPostAll As DorleVo.DmsButton
    Friend WithEvents btnExport As DorleVo.DmsButton
    Friend WithEvents ImportButton As DorleVo.DmsButton
    Friend WithEvents DeletePaymentsButton As DorleVo.DmsButton
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsReport1 As DorleVo.DmsReport

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData4 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData5 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData6 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFordInvoiceReport))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabInvoices = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsReport2 = New DorleVo.DmsReport()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsReport3 = New DorleVo.DmsReport()
        Me.TabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsReport4 = New DorleVo.DmsReport()
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnPostAll = New DorleVo.DmsButton()
        Me.DmsReport5 = New DorleVo.DmsReport()
        Me.TabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsReport6 = New DorleVo.DmsReport()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.btnExport = New DorleVo.DmsButton()
        Me.ImportButton = New DorleVo.DmsButton()
        Me.DeletePaymentsButton = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabInvoices.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 459)
        Me.StatusBar1.Size = New System.Drawing.Size(863, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(16, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabInvoices
        Me.TabControl1.Size = New System.Drawing.Size(735, 357)
        Me.TabControl1.TabIndex = 5
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabInvoices, Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.XtraTabPage1})
        '
        'tabInvoices
        '
        Me.tabInvoices.Controls.Add(Me.DmsReport2)
        Me.tabInvoices.Name = "tabInvoices"
        Me.tabInvoices.Size = New System.Drawing.Size(733, 332)
        Me.tabInvoices.Text = "Vehicle Unposted Invoices Report"
        '
        'DmsReport2
        '
        Me.DmsReport2.AllowColumnMove = False
        Me.DmsReport2.AllowSort = True
        Me.DmsReport2.AllowUpdate = False
        Me.DmsReport2.AllowUpdateOnBlur = False
        Me.DmsReport2.AlternatingRows = False
        Me.DmsReport2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsReport2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport2.Appearance.Options.UseFont = True
        Me.DmsReport2.AutoFilter = True
        Me.DmsReport2.AutoScroll = True
        Me.DmsReport2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport2.CaptionHeight = 17
        Me.DmsReport2.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport2.ComboBoxSource = Nothing
        Me.DmsReport2.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport2.DataMember = ""
        Me.DmsReport2.DataSource = Nothing
        Me.DmsReport2.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.DmsReport2.DmsDataControl = clsDmsData1
        Me.DmsReport2.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport2.ExportInProgress = False
        Me.DmsReport2.FetchRowStyles = True
        Me.DmsReport2.FilterBar = False
        Me.DmsReport2.GroupBar = False
        Me.DmsReport2.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport2.GroupSummary = DorleVo.DmsReport.GroupFooterMode.AllGroups
        Me.DmsReport2.Heading = "Report"
        Me.DmsReport2.Location = New System.Drawing.Point(4, 7)
        Me.DmsReport2.LookupDataSource = Nothing
        Me.DmsReport2.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DmsReport2.MarqueeStyle = Nothing
        Me.DmsReport2.MultiSelect = False
        Me.DmsReport2.Name = "DmsReport2"
        Me.DmsReport2.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport2.ScrollTrack = False
        Me.DmsReport2.ShowSelectedCell = True
        Me.DmsReport2.Size = New System.Drawing.Size(725, 311)
        Me.DmsReport2.SourceDataView = Nothing
        Me.DmsReport2.TabIndex = 2
        Me.DmsReport2.ToolTipController = Nothing
        Me.DmsReport2.WrapCellPointer = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DmsReport3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(733, 332)
        Me.TabPage1.Text = "Parts Billing Report"
        '
        'DmsReport3
        '
        Me.DmsReport3.AllowColumnMove = False
        Me.DmsReport3.AllowSort = True
        Me.DmsReport3.AllowUpdate = False
        Me.DmsReport3.AllowUpdateOnBlur = False
        Me.DmsReport3.AlternatingRows = False
        Me.DmsReport3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsReport3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport3.Appearance.Options.UseFont = True
        Me.DmsReport3.AutoFilter = True
        Me.DmsReport3.AutoScroll = True
        Me.DmsReport3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport3.CaptionHeight = 17
        Me.DmsReport3.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport3.ComboBoxSource = Nothing
        Me.DmsReport3.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport3.DataMember = ""
        Me.DmsReport3.DataSource = Nothing
        Me.DmsReport3.DataView = Nothing
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        Me.DmsReport3.DmsDataControl = clsDmsData2
        Me.DmsReport3.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport3.ExportInProgress = False
        Me.DmsReport3.FetchRowStyles = True
        Me.DmsReport3.FilterBar = False
        Me.DmsReport3.GroupBar = False
        Me.DmsReport3.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport3.GroupSummary = DorleVo.DmsReport.GroupFooterMode.AllGroups
        Me.DmsReport3.Heading = "Report"
        Me.DmsReport3.Location = New System.Drawing.Point(7, 10)
        Me.DmsReport3.LookupDataSource = Nothing
        Me.DmsReport3.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DmsReport3.MarqueeStyle = Nothing
        Me.DmsReport3.MultiSelect = False
        Me.DmsReport3.Name = "DmsReport3"
        Me.DmsReport3.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport3.ScrollTrack = False
        Me.DmsReport3.ShowSelectedCell = True
        Me.DmsReport3.Size = New System.Drawing.Size(720, 316)
        Me.DmsReport3.SourceDataView = Nothing
        Me.DmsReport3.TabIndex = 3
        Me.DmsReport3.ToolTipController = Nothing
        Me.DmsReport3.WrapCellPointer = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DmsReport4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(733, 332)
        Me.TabPage2.Text = "Vehicle Build Status Report"
        '
        'DmsReport4
        '
        Me.DmsReport4.AllowColumnMove = False
        Me.DmsReport4.AllowSort = True
        Me.DmsReport4.AllowUpdate = False
        Me.DmsReport4.AllowUpdateOnBlur = False
        Me.DmsReport4.AlternatingRows = False
        Me.DmsReport4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsReport4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport4.Appearance.Options.UseFont = True
        Me.DmsReport4.AutoFilter = True
        Me.DmsReport4.AutoScroll = True
        Me.DmsReport4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport4.CaptionHeight = 17
        Me.DmsReport4.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport4.ComboBoxSource = Nothing
        Me.DmsReport4.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport4.DataMember = ""
        Me.DmsReport4.DataSource = Nothing
        Me.DmsReport4.DataView = Nothing
        clsDmsData3.NoEvents = False
        clsDmsData3.OperatingSilent = False
        clsDmsData3.SessionId = Nothing
        Me.DmsReport4.DmsDataControl = clsDmsData3
        Me.DmsReport4.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport4.ExportInProgress = False
        Me.DmsReport4.FetchRowStyles = True
        Me.DmsReport4.FilterBar = False
        Me.DmsReport4.GroupBar = False
        Me.DmsReport4.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport4.GroupSummary = DorleVo.DmsReport.GroupFooterMode.AllGroups
        Me.DmsReport4.Heading = "Report"
        Me.DmsReport4.Location = New System.Drawing.Point(7, 10)
        Me.DmsReport4.LookupDataSource = Nothing
        Me.DmsReport4.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DmsReport4.MarqueeStyle = Nothing
        Me.DmsReport4.MultiSelect = False
        Me.DmsReport4.Name = "DmsReport4"
        Me.DmsReport4.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport4.ScrollTrack = False
        Me.DmsReport4.ShowSelectedCell = True
        Me.DmsReport4.Size = New System.Drawing.Size(720, 316)
        Me.DmsReport4.SourceDataView = Nothing
        Me.DmsReport4.TabIndex = 4
        Me.DmsReport4.ToolTipController = Nothing
        Me.DmsReport4.WrapCellPointer = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.btnPostAll)
        Me.TabPage3.Controls.Add(Me.DmsReport5)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(733, 332)
        Me.TabPage3.Text = "Vehicle Bonus Payments Report"
        '
        'btnPostAll
        '
        Me.btnPostAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPostAll.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPostAll.Appearance.Options.UseFont = True
        Me.btnPostAll.DefaultButton = True
        Me.btnPostAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPostAll.Location = New System.Drawing.Point(609, 256)
        Me.btnPostAll.Name = "btnPostAll"
        Me.btnPostAll.Size = New System.Drawing.Size(75, 23)
        Me.btnPostAll.TabIndex = 4
        Me.btnPostAll.Text = "Post All"
        Me.btnPostAll.UseVisualStyleBackColor = False
        '
        'DmsReport5
        '
        Me.DmsReport5.AllowColumnMove = False
        Me.DmsReport5.AllowSort = True
        Me.DmsReport5.AllowUpdate = False
        Me.DmsReport5.AllowUpdateOnBlur = False
        Me.DmsReport5.AlternatingRows = False
        Me.DmsReport5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsReport5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport5.Appearance.Options.UseFont = True
        Me.DmsReport5.AutoFilter = True
        Me.DmsReport5.AutoScroll = True
        Me.DmsReport5.AutoSize = True
        Me.DmsReport5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport5.CaptionHeight = 17
        Me.DmsReport5.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport5.ComboBoxSource = Nothing
        Me.DmsReport5.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport5.DataMember = ""
        Me.DmsReport5.DataSource = Nothing
        Me.DmsReport5.DataView = Nothing
        clsDmsData4.NoEvents = False
        clsDmsData4.OperatingSilent = False
        clsDmsData4.SessionId = Nothing
        Me.DmsReport5.DmsDataControl = clsDmsData4
        Me.DmsReport5.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport5.ExportInProgress = False
        Me.DmsReport5.FetchRowStyles = True
        Me.DmsReport5.FilterBar = False
        Me.DmsReport5.GroupBar = False
        Me.DmsReport5.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport5.GroupSummary = DorleVo.DmsReport.GroupFooterMode.AllGroups
        Me.DmsReport5.Heading = "Report"
        Me.DmsReport5.Location = New System.Drawing.Point(6, 6)
        Me.DmsReport5.LookupDataSource = Nothing
        Me.DmsReport5.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DmsReport5.MarqueeStyle = Nothing
        Me.DmsReport5.MultiSelect = False
        Me.DmsReport5.Name = "DmsReport5"
        Me.DmsReport5.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport5.ScrollTrack = False
        Me.DmsReport5.ShowSelectedCell = True
        Me.DmsReport5.Size = New System.Drawing.Size(720, 316)
        Me.DmsReport5.SourceDataView = Nothing
        Me.DmsReport5.TabIndex = 5
        Me.DmsReport5.ToolTipController = Nothing
        Me.DmsReport5.WrapCellPointer = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DmsReport6)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(733, 332)
        Me.TabPage4.Text = "Interface Status Report"
        '
        'DmsReport6
        '
        Me.DmsReport6.AllowColumnMove = False
        Me.DmsReport6.AllowSort = True
        Me.DmsReport6.AllowUpdate = False
        Me.DmsReport6.AllowUpdateOnBlur = False
        Me.DmsReport6.AlternatingRows = False
        Me.DmsReport6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsReport6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport6.Appearance.Options.UseFont = True
        Me.DmsReport6.AutoFilter = True
        Me.DmsReport6.AutoScroll = True
        Me.DmsReport6.AutoSize = True
        Me.DmsReport6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport6.CaptionHeight = 17
        Me.DmsReport6.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport6.ComboBoxSource = Nothing
        Me.DmsReport6.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport6.DataMember = ""
        Me.DmsReport6.DataSource = Nothing
        Me.DmsReport6.DataView = Nothing
        clsDmsData5.NoEvents = False
        clsDmsData5.OperatingSilent = False
        clsDmsData5.SessionId = Nothing
        Me.DmsReport6.DmsDataControl = clsDmsData5
        Me.DmsReport6.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport6.ExportInProgress = False
        Me.DmsReport6.FetchRowStyles = True
        Me.DmsReport6.FilterBar = False
        Me.DmsReport6.GroupBar = False
        Me.DmsReport6.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport6.GroupSummary = DorleVo.DmsReport.GroupFooterMode.AllGroups
        Me.DmsReport6.Heading = "Report"
        Me.DmsReport6.Location = New System.Drawing.Point(6, 6)
        Me.DmsReport6.LookupDataSource = Nothing
        Me.DmsReport6.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DmsReport6.MarqueeStyle = Nothing
        Me.DmsReport6.MultiSelect = False
        Me.DmsReport6.Name = "DmsReport6"
        Me.DmsReport6.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport6.ScrollTrack = False
        Me.DmsReport6.ShowSelectedCell = True
        Me.DmsReport6.Size = New System.Drawing.Size(720, 316)
        Me.DmsReport6.SourceDataView = Nothing
        Me.DmsReport6.TabIndex = 5
        Me.DmsReport6.ToolTipController = Nothing
        Me.DmsReport6.WrapCellPointer = True
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.DmsReport1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(733, 332)
        Me.XtraTabPage1.Text = "Vehicles Billing List"
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = False
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.AutoScroll = True
        Me.DmsReport1.AutoSize = True
        Me.DmsReport1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport1.CaptionHeight = 17
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        clsDmsData6.NoEvents = False
        clsDmsData6.OperatingSilent = False
        clsDmsData6.SessionId = Nothing
        Me.DmsReport1.DmsDataControl = clsDmsData6
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = True
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.AllGroups
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(6, 8)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(720, 316)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 6
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = True
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport.Appearance.Options.UseFont = True
        Me.btnExport.DefaultButton = False
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(640, 421)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.TabIndex = 3
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'ImportButton
        '
        Me.ImportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ImportButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.Appearance.Options.UseFont = True
        Me.ImportButton.DefaultButton = False
        Me.ImportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportButton.Location = New System.Drawing.Point(453, 421)
        Me.ImportButton.Name = "ImportButton"
        Me.ImportButton.Size = New System.Drawing.Size(172, 23)
        Me.ImportButton.TabIndex = 4
        Me.ImportButton.Text = "Import Bonus Payments"
        Me.ImportButton.UseVisualStyleBackColor = False
        '
        'DeletePaymentsButton
        '
        Me.DeletePaymentsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DeletePaymentsButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeletePaymentsButton.Appearance.Options.UseFont = True
        Me.DeletePaymentsButton.DefaultButton = False
        Me.DeletePaymentsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeletePaymentsButton.Location = New System.Drawing.Point(255, 421)
        Me.DeletePaymentsButton.Name = "DeletePaymentsButton"
        Me.DeletePaymentsButton.Size = New System.Drawing.Size(172, 23)
        Me.DeletePaymentsButton.TabIndex = 6
        Me.DeletePaymentsButton.Text = "Delete Bonus Payments"
        Me.DeletePaymentsButton.UseVisualStyleBackColor = False
        '
        'frmFordInvoiceReport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(863, 483)
        Me.Controls.Add(Me.DeletePaymentsButton)
        Me.Controls.Add(Me.ImportButton)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.TabControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmFordInvoiceReport.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmFordInvoiceReport"
        Me.Text = "Ford Reports"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnExport, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.ImportButton, 0)
        Me.Controls.SetChildIndex(Me.DeletePaymentsButton, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabInvoices.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
