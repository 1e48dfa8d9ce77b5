<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCashAccounts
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
    Friend WithEvents tabCashAccounts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptDebtors As DorleVo.DmsReport

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCashAccounts))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabCashAccounts = New DevExpress.XtraTab.XtraTabPage()
        Me.rptDebtors = New DorleVo.DmsReport()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabCashAccounts.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 542)
        Me.StatusBar1.Size = New System.Drawing.Size(744, 24)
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
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabCashAccounts
        Me.TabControl1.Size = New System.Drawing.Size(648, 536)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabCashAccounts})
        '
        'tabCashAccounts
        '
        Me.tabCashAccounts.Controls.Add(Me.rptDebtors)
        Me.tabCashAccounts.Name = "tabCashAccounts"
        Me.tabCashAccounts.Size = New System.Drawing.Size(642, 508)
        Me.tabCashAccounts.Text = "Debtors"
        '
        'rptDebtors
        '
        Me.rptDebtors.AllowColumnMove = True
        Me.rptDebtors.AllowSort = True
        Me.rptDebtors.AllowUpdate = False
        Me.rptDebtors.AllowUpdateOnBlur = False
        Me.rptDebtors.AlternatingRows = False
        Me.rptDebtors.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptDebtors.AutoFilter = True
        Me.rptDebtors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptDebtors.CaptionHeight = 17
        Me.rptDebtors.CollapseColor = System.Drawing.Color.Black
        Me.rptDebtors.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptDebtors.DataMember = ""
        Me.rptDebtors.DataSource = Nothing
        Me.rptDebtors.DataView = Nothing
        Me.rptDebtors.DmsDataControl = Nothing
        Me.rptDebtors.ExpandColor = System.Drawing.Color.Black
        Me.rptDebtors.FetchRowStyles = True
        Me.rptDebtors.FilterBar = False
        Me.rptDebtors.GroupBar = False
        Me.rptDebtors.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptDebtors.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Permanent
        Me.rptDebtors.Heading = "Report"
        Me.rptDebtors.Location = New System.Drawing.Point(8, 8)
        Me.rptDebtors.MarqueeStyle = Nothing
        Me.rptDebtors.MultiSelect = False
        Me.rptDebtors.Name = "rptDebtors"
        Me.rptDebtors.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptDebtors.ScrollTrack = False
        Me.rptDebtors.ShowSelectedCell = True
        Me.rptDebtors.Size = New System.Drawing.Size(626, 486)
        Me.rptDebtors.SourceDataView = Nothing
        Me.rptDebtors.TabIndex = 0
        Me.rptDebtors.WrapCellPointer = True
        '
        'frmCashAccounts
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(744, 566)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCashAccounts"
        Me.Text = "Cash Account Maintenance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabCashAccounts.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
