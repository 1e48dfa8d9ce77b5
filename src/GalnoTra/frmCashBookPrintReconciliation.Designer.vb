<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashBookPrintReconciliation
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

    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents rptList As DorleVo.DmsReport

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCashBookPrintReconciliation))
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.rptList = New DorleVo.DmsReport()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 470)
        Me.StatusBar1.Size = New System.Drawing.Size(888, 24)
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.rptList)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(872, 456)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Select Reconciliation to Print"
        '
        'rptList
        '
        Me.rptList.AllowColumnMove = True
        Me.rptList.AllowSort = True
        Me.rptList.AllowUpdate = False
        Me.rptList.AllowUpdateOnBlur = False
        Me.rptList.AlternatingRows = False
        Me.rptList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptList.AutoFilter = True
        Me.rptList.CaptionHeight = 17
        Me.rptList.CollapseColor = System.Drawing.Color.Black
        Me.rptList.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptList.DataMember = ""
        Me.rptList.DataSource = Nothing
        Me.rptList.DataView = Nothing
        Me.rptList.DmsDataControl = Nothing
        Me.rptList.ExpandColor = System.Drawing.Color.Black
        Me.rptList.FetchRowStyles = True
        Me.rptList.FilterBar = False
        Me.rptList.GroupBar = False
        Me.rptList.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.TotalOnly
        Me.rptList.Heading = "Report"
        Me.rptList.Location = New System.Drawing.Point(8, 24)
        Me.rptList.MainViewStyle = DorleVo.DmsReport.ViewStyles.Table
        Me.rptList.MarqueeStyle = Nothing
        Me.rptList.MultiSelect = False
        Me.rptList.Name = "rptList"
        Me.rptList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptList.ScrollTrack = False
        Me.rptList.ShowSelectedCell = True
        Me.rptList.Size = New System.Drawing.Size(856, 424)
        Me.rptList.SourceDataView = Nothing
        Me.rptList.TabIndex = 0
        Me.rptList.ToolTipController = Nothing
        Me.rptList.WrapCellPointer = True
        '
        'frmCashBookPrintReconciliation
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(888, 494)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmCashBookPrintReconciliation"
        Me.Text = "Cash Book Reconciliation Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
