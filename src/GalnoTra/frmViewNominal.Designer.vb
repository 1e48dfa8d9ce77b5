<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewNominal
    Inherits TalvoTia.frmDmsBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmViewNominal))
        Me.tableTransactions = New DorleVo.DmsReport()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 518)
        Me.StatusBar1.Size = New System.Drawing.Size(392, 0)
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
        'tableTransactions
        '
        Me.tableTransactions.AllowColumnMove = False
        Me.tableTransactions.AllowSort = True
        Me.tableTransactions.AllowUpdate = False
        Me.tableTransactions.AllowUpdateOnBlur = False
        Me.tableTransactions.AlternatingRows = False
        Me.tableTransactions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tableTransactions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tableTransactions.Appearance.Options.UseFont = True
        Me.tableTransactions.AutoFilter = True
        Me.tableTransactions.CaptionHeight = 0
        Me.tableTransactions.CollapseColor = System.Drawing.Color.Empty
        Me.tableTransactions.Cursor = System.Windows.Forms.Cursors.Default
        Me.tableTransactions.DataMember = ""
        Me.tableTransactions.DataSource = Nothing
        Me.tableTransactions.DataView = Nothing
        Me.tableTransactions.DmsDataControl = Nothing
        Me.tableTransactions.ExpandColor = System.Drawing.Color.Empty
        Me.tableTransactions.FetchRowStyles = False
        Me.tableTransactions.FilterBar = False
        Me.tableTransactions.GroupBar = False
        Me.tableTransactions.GroupByCaption = Nothing
        Me.tableTransactions.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Totals
        Me.tableTransactions.Heading = Nothing
        Me.tableTransactions.Location = New System.Drawing.Point(9, 9)
        Me.tableTransactions.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.tableTransactions.MarqueeStyle = Nothing
        Me.tableTransactions.MultiSelect = False
        Me.tableTransactions.Name = "tableTransactions"
        Me.tableTransactions.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.tableTransactions.ScrollTrack = False
        Me.tableTransactions.ShowSelectedCell = True
        Me.tableTransactions.Size = New System.Drawing.Size(787, 394)
        Me.tableTransactions.SourceDataView = Nothing
        Me.tableTransactions.TabIndex = 1
        Me.tableTransactions.ToolTipController = Nothing
        Me.tableTransactions.WrapCellPointer = False
        '
        'frmViewNominal
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(806, 411)
        Me.Controls.Add(Me.tableTransactions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmViewNominal"
        Me.Text = "frmViewNominal"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.tableTransactions, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tableTransactions As DorleVo.DmsReport
End Class
