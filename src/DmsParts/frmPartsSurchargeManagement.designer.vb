Partial Class frmPartsSurchargeManagement
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnlTop As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents pnlMiddle As System.Windows.Forms.Panel
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dmsRepParts As DorleVo.DmsReport

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlTop = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.dmsRepParts = New DorleVo.DmsReport
        Me.pnlMiddle = New System.Windows.Forms.Panel
        Me.pnlBottom = New System.Windows.Forms.Panel
        Me.pnlTop.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 619)
        Me.StatusBar1.Size = New System.Drawing.Size(944, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.GroupBox1)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(944, 200)
        Me.pnlTop.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dmsRepParts)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(928, 184)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "O/S Parts List"
        '
        'dmsRepParts
        '
        Me.dmsRepParts.AllowColumnMove = False
        Me.dmsRepParts.AllowSort = True
        Me.dmsRepParts.AllowUpdate = False
        Me.dmsRepParts.AllowUpdateOnBlur = False
        Me.dmsRepParts.AlternatingRows = False
        Me.dmsRepParts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsRepParts.Appearance.Options.UseFont = True
        Me.dmsRepParts.AutoFilter = True
        Me.dmsRepParts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmsRepParts.CaptionHeight = 17
        Me.dmsRepParts.CollapseColor = System.Drawing.Color.Black
        Me.dmsRepParts.Cursor = System.Windows.Forms.Cursors.Default
        Me.dmsRepParts.DataMember = ""
        Me.dmsRepParts.DataSource = Nothing
        Me.dmsRepParts.DataView = Nothing
        Me.dmsRepParts.DmsDataControl = Nothing
        Me.dmsRepParts.ExpandColor = System.Drawing.Color.Black
        Me.dmsRepParts.FetchRowStyles = True
        Me.dmsRepParts.FilterBar = False
        Me.dmsRepParts.GroupBar = False
        Me.dmsRepParts.GroupByCaption = "Drag a column header here to group by that column"
        Me.dmsRepParts.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupFooterVisible
        Me.dmsRepParts.Heading = "Report"
        Me.dmsRepParts.Location = New System.Drawing.Point(16, 24)
        Me.dmsRepParts.MarqueeStyle = Nothing
        Me.dmsRepParts.MultiSelect = False
        Me.dmsRepParts.Name = "dmsRepParts"
        Me.dmsRepParts.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dmsRepParts.ScrollTrack = False
        Me.dmsRepParts.ShowSelectedCell = True
        Me.dmsRepParts.Size = New System.Drawing.Size(896, 144)
        Me.dmsRepParts.SourceDataView = Nothing
        Me.dmsRepParts.TabIndex = 0
        Me.dmsRepParts.WrapCellPointer = True
        '
        'pnlMiddle
        '
        Me.pnlMiddle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMiddle.Location = New System.Drawing.Point(0, 200)
        Me.pnlMiddle.Name = "pnlMiddle"
        Me.pnlMiddle.Size = New System.Drawing.Size(944, 296)
        Me.pnlMiddle.TabIndex = 1
        '
        'pnlBottom
        '
        Me.pnlBottom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBottom.Location = New System.Drawing.Point(0, 496)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(944, 117)
        Me.pnlBottom.TabIndex = 2
        '
        'frmPartsSurchargeManagement
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(944, 642)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlMiddle)
        Me.Controls.Add(Me.pnlTop)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPartsSurchargeManagement"
        Me.Text = "Surcharge Parts Management"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.pnlTop, 0)
        Me.Controls.SetChildIndex(Me.pnlMiddle, 0)
        Me.Controls.SetChildIndex(Me.pnlBottom, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.pnlTop.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
