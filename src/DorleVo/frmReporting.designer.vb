<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporting
    Inherits frmDmsBase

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
        Dim clsDmsData1 As New clsDmsData
        Dim clsDmsData2 As New clsDmsData
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReporting))
        Me.DmsReport1 = New DmsReport()
        Me.XtraTabControl1 = New NavTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.tabReportSelection = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsButton1 = New DmsButton()
        Me.tabReport = New DevExpress.XtraTab.XtraTabPage()
        Me.reportMain = New DmsReport()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.tabReportSelection.SuspendLayout()
        Me.tabReport.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 642)
        Me.StatusBar1.Size = New System.Drawing.Size(1098, 26)
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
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
        Me.DmsReport1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = False
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = Nothing
        Me.DmsReport1.GroupSummary = DmsReport.GroupFooterMode.Always
        Me.DmsReport1.Heading = Nothing
        Me.DmsReport1.Location = New System.Drawing.Point(0, 0)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DmsReport.ViewStyles.Grid
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(1096, 617)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 1
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.Always
        Me.XtraTabControl1.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Size = New System.Drawing.Size(1098, 642)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.tabReportSelection, Me.tabReport})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.DmsReport1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1096, 617)
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'tabReportSelection
        '
        Me.tabReportSelection.Controls.Add(Me.DmsButton1)
        Me.tabReportSelection.Name = "tabReportSelection"
        Me.tabReportSelection.Size = New System.Drawing.Size(798, 399)
        Me.tabReportSelection.Text = "XtraTabPage2"
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(545, 23)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 0
        Me.DmsButton1.Text = "Report"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'tabReport
        '
        Me.tabReport.Controls.Add(Me.reportMain)
        Me.tabReport.Name = "tabReport"
        Me.tabReport.Size = New System.Drawing.Size(798, 399)
        Me.tabReport.Text = "XtraTabPage2"
        '
        'reportMain
        '
        Me.reportMain.AllowColumnMove = True
        Me.reportMain.AllowSort = True
        Me.reportMain.AllowUpdate = False
        Me.reportMain.AllowUpdateOnBlur = False
        Me.reportMain.AlternatingRows = False
        Me.reportMain.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.reportMain.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reportMain.Appearance.Options.UseBorderColor = True
        Me.reportMain.Appearance.Options.UseFont = True
        Me.reportMain.AutoFilter = True
        Me.reportMain.CaptionHeight = 0
        Me.reportMain.CollapseColor = System.Drawing.Color.Empty
        Me.reportMain.ComboBoxSource = Nothing
        Me.reportMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.reportMain.DataMember = ""
        Me.reportMain.DataSource = Nothing
        Me.reportMain.DataView = Nothing
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        Me.reportMain.DmsDataControl = clsDmsData2
        Me.reportMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.reportMain.ExpandColor = System.Drawing.Color.Empty
        Me.reportMain.ExportInProgress = False
        Me.reportMain.FetchRowStyles = False
        Me.reportMain.FilterBar = False
        Me.reportMain.GroupBar = False
        Me.reportMain.GroupByCaption = Nothing
        Me.reportMain.GroupSummary = DmsReport.GroupFooterMode.Always
        Me.reportMain.Heading = Nothing
        Me.reportMain.Location = New System.Drawing.Point(0, 0)
        Me.reportMain.LookupDataSource = Nothing
        Me.reportMain.MainViewStyle = DmsReport.ViewStyles.Grid
        Me.reportMain.MarqueeStyle = Nothing
        Me.reportMain.MultiSelect = False
        Me.reportMain.Name = "reportMain"
        Me.reportMain.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.reportMain.ScrollTrack = False
        Me.reportMain.ShowSelectedCell = True
        Me.reportMain.Size = New System.Drawing.Size(798, 399)
        Me.reportMain.SourceDataView = Nothing
        Me.reportMain.TabIndex = 0
        Me.reportMain.ToolTipController = Nothing
        Me.reportMain.WrapCellPointer = False
        '
        'frmReporting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1098, 668)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmReporting.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmReporting"
        Me.Text = "Reporting"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.XtraTabControl1, 0)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.tabReportSelection.ResumeLayout(False)
        Me.tabReport.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DmsReport1 As DmsReport
    Friend WithEvents XtraTabControl1 As NavTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabReportSelection As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabReport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsButton1 As DmsButton
    Friend WithEvents reportMain As DmsReport
End Class
